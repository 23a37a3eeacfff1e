Option Strict Off
Option Explicit On

Namespace DataSet_ProdukteTableAdapters
    
    Partial Public Class T_ProdSequenceTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overridable Function InsertRow(ByVal Key As Long, ByVal ProdNb As Global.System.Nullable(Of Long), ByVal DosNb As Global.System.Nullable(Of Long), ByVal BID As Global.System.Nullable(Of Long), ByVal CID1 As Global.System.Nullable(Of Long), ByVal CID2 As Global.System.Nullable(Of Long), ByVal Retry As Global.System.Nullable(Of Long), ByVal Delay As Global.System.Nullable(Of Long), ByVal Duration As Global.System.Nullable(Of Long), ByVal _Function As Global.System.Nullable(Of Long), ByVal Param1 As Global.System.Nullable(Of Long), ByVal Param2 As Global.System.Nullable(Of Long), ByVal Param3 As Global.System.Nullable(Of Long), ByVal Param4 As Global.System.Nullable(Of Long), ByVal Param5 As Global.System.Nullable(Of Long), ByVal Param6 As Global.System.Nullable(Of Long)) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(15)
            command.Parameters(0).Value = CType(Key,Long)
            If (ProdNb.HasValue = true) Then
                command.Parameters(1).Value = CType(ProdNb.Value,Long)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (DosNb.HasValue = true) Then
                command.Parameters(2).Value = CType(DosNb.Value,Long)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (BID.HasValue = true) Then
                command.Parameters(3).Value = CType(BID.Value,Long)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (CID1.HasValue = true) Then
                command.Parameters(4).Value = CType(CID1.Value,Long)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (CID2.HasValue = true) Then
                command.Parameters(5).Value = CType(CID2.Value,Long)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Retry.HasValue = true) Then
                command.Parameters(6).Value = CType(Retry.Value,Long)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Delay.HasValue = true) Then
                command.Parameters(7).Value = CType(Delay.Value,Long)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Duration.HasValue = true) Then
                command.Parameters(8).Value = CType(Duration.Value,Long)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (_Function.HasValue = true) Then
                command.Parameters(9).Value = CType(_Function.Value,Long)
            Else
                command.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Param1.HasValue = true) Then
                command.Parameters(10).Value = CType(Param1.Value,Long)
            Else
                command.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Param2.HasValue = true) Then
                command.Parameters(11).Value = CType(Param2.Value,Long)
            Else
                command.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Param3.HasValue = true) Then
                command.Parameters(12).Value = CType(Param3.Value,Long)
            Else
                command.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Param4.HasValue = true) Then
                command.Parameters(13).Value = CType(Param4.Value,Long)
            Else
                command.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Param5.HasValue = true) Then
                command.Parameters(14).Value = CType(Param5.Value,Long)
            Else
                command.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Param6.HasValue = true) Then
                command.Parameters(15).Value = CType(Param6.Value,Long)
            Else
                command.Parameters(15).Value = Global.System.DBNull.Value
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overridable Function UpdateDosNbByDosNbANDProdNb(ByVal DosNbNew As Global.System.Nullable(Of Long), ByVal DosNbOld As Global.System.Nullable(Of Long), ByVal ProdNb As Global.System.Nullable(Of Long)) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(16)
            If (DosNbNew.HasValue = true) Then
                command.Parameters(0).Value = CType(DosNbNew.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (DosNbOld.HasValue = true) Then
                command.Parameters(1).Value = CType(DosNbOld.Value,Long)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (ProdNb.HasValue = true) Then
                command.Parameters(2).Value = CType(ProdNb.Value,Long)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overridable Function UpdateFunctionByFunction(ByVal Soll As Global.System.Nullable(Of Long), ByVal Ist As Global.System.Nullable(Of Long)) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(17)
            If (Soll.HasValue = true) Then
                command.Parameters(0).Value = CType(Soll.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Ist.HasValue = true) Then
                command.Parameters(1).Value = CType(Ist.Value,Long)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overridable Function UpdateParam1ByProdNbAndFunction(ByVal Param1_New As Global.System.Nullable(Of Long), ByVal ProdNb As Global.System.Nullable(Of Long), ByVal _Function As Global.System.Nullable(Of Long), ByVal Param1_Old As Global.System.Nullable(Of Long)) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(18)
            If (Param1_New.HasValue = true) Then
                command.Parameters(0).Value = CType(Param1_New.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (ProdNb.HasValue = true) Then
                command.Parameters(1).Value = CType(ProdNb.Value,Long)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (_Function.HasValue = true) Then
                command.Parameters(2).Value = CType(_Function.Value,Long)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Param1_Old.HasValue = true) Then
                command.Parameters(3).Value = CType(Param1_Old.Value,Long)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overridable Function UpdateParam2ByProdNbAndFunction(ByVal Param2_New As Global.System.Nullable(Of Long), ByVal ProdNb As Global.System.Nullable(Of Long), ByVal _Function As Global.System.Nullable(Of Long), ByVal Param2_Old As Global.System.Nullable(Of Long)) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(19)
            If (Param2_New.HasValue = true) Then
                command.Parameters(0).Value = CType(Param2_New.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (ProdNb.HasValue = true) Then
                command.Parameters(1).Value = CType(ProdNb.Value,Long)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (_Function.HasValue = true) Then
                command.Parameters(2).Value = CType(_Function.Value,Long)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Param2_Old.HasValue = true) Then
                command.Parameters(3).Value = CType(Param2_Old.Value,Long)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overridable Function UpdateParam3ByProdNbAndFunction(ByVal Param3_New As Global.System.Nullable(Of Long), ByVal ProdNb As Global.System.Nullable(Of Long), ByVal _Function As Global.System.Nullable(Of Long), ByVal Param3_Old As Global.System.Nullable(Of Long)) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(20)
            If (Param3_New.HasValue = true) Then
                command.Parameters(0).Value = CType(Param3_New.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (ProdNb.HasValue = true) Then
                command.Parameters(1).Value = CType(ProdNb.Value,Long)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (_Function.HasValue = true) Then
                command.Parameters(2).Value = CType(_Function.Value,Long)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Param3_Old.HasValue = true) Then
                command.Parameters(3).Value = CType(Param3_Old.Value,Long)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overridable Function UpdateParam4byFunction(ByVal Key As Long, ByVal ProdNb As Global.System.Nullable(Of Long), ByVal DosNb As Global.System.Nullable(Of Long), ByVal BID As Global.System.Nullable(Of Long), ByVal CID1 As Global.System.Nullable(Of Long), ByVal CID2 As Global.System.Nullable(Of Long), ByVal Retry As Global.System.Nullable(Of Long), ByVal Delay As Global.System.Nullable(Of Long), ByVal Duration As Global.System.Nullable(Of Long), ByVal _Function As Global.System.Nullable(Of Long), ByVal Param1 As Global.System.Nullable(Of Long), ByVal Param2 As Global.System.Nullable(Of Long), ByVal Param3 As Global.System.Nullable(Of Long), ByVal Param4 As Global.System.Nullable(Of Long), ByVal Param5 As Global.System.Nullable(Of Long), ByVal Param6 As Global.System.Nullable(Of Long), ByVal Original_Key As Long, ByVal IsNull_ProdNb As Global.System.Nullable(Of Integer), ByVal Original_ProdNb As Global.System.Nullable(Of Long), ByVal IsNull_DosNb As Global.System.Nullable(Of Integer), ByVal Original_DosNb As Global.System.Nullable(Of Long), ByVal IsNull_BID As Global.System.Nullable(Of Integer), ByVal Original_BID As Global.System.Nullable(Of Long), ByVal IsNull_CID1 As Global.System.Nullable(Of Integer), ByVal Original_CID1 As Global.System.Nullable(Of Long), ByVal IsNull_CID2 As Global.System.Nullable(Of Integer), ByVal Original_CID2 As Global.System.Nullable(Of Long), ByVal IsNull_Retry As Global.System.Nullable(Of Integer), ByVal Original_Retry As Global.System.Nullable(Of Long), ByVal IsNull_Delay As Global.System.Nullable(Of Integer), ByVal Original_Delay As Global.System.Nullable(Of Long), ByVal IsNull_Duration As Global.System.Nullable(Of Integer), ByVal Original_Duration As Global.System.Nullable(Of Long), ByVal IsNull_Function As Global.System.Nullable(Of Integer), ByVal Original_Function As Global.System.Nullable(Of Long), ByVal IsNull_Param1 As Global.System.Nullable(Of Integer), ByVal Original_Param1 As Global.System.Nullable(Of Long), ByVal IsNull_Param2 As Global.System.Nullable(Of Integer), ByVal Original_Param2 As Global.System.Nullable(Of Long), ByVal IsNull_Param3 As Global.System.Nullable(Of Integer), ByVal Original_Param3 As Global.System.Nullable(Of Long), ByVal IsNull_Param4 As Global.System.Nullable(Of Integer), ByVal Original_Param4 As Global.System.Nullable(Of Long), ByVal IsNull_Param5 As Global.System.Nullable(Of Integer), ByVal Original_Param5 As Global.System.Nullable(Of Long), ByVal IsNull_Param6 As Global.System.Nullable(Of Integer), ByVal Original_Param6 As Global.System.Nullable(Of Long)) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(21)
            command.Parameters(0).Value = CType(Key,Long)
            If (ProdNb.HasValue = true) Then
                command.Parameters(1).Value = CType(ProdNb.Value,Long)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (DosNb.HasValue = true) Then
                command.Parameters(2).Value = CType(DosNb.Value,Long)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (BID.HasValue = true) Then
                command.Parameters(3).Value = CType(BID.Value,Long)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (CID1.HasValue = true) Then
                command.Parameters(4).Value = CType(CID1.Value,Long)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (CID2.HasValue = true) Then
                command.Parameters(5).Value = CType(CID2.Value,Long)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Retry.HasValue = true) Then
                command.Parameters(6).Value = CType(Retry.Value,Long)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Delay.HasValue = true) Then
                command.Parameters(7).Value = CType(Delay.Value,Long)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Duration.HasValue = true) Then
                command.Parameters(8).Value = CType(Duration.Value,Long)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (_Function.HasValue = true) Then
                command.Parameters(9).Value = CType(_Function.Value,Long)
            Else
                command.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Param1.HasValue = true) Then
                command.Parameters(10).Value = CType(Param1.Value,Long)
            Else
                command.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Param2.HasValue = true) Then
                command.Parameters(11).Value = CType(Param2.Value,Long)
            Else
                command.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Param3.HasValue = true) Then
                command.Parameters(12).Value = CType(Param3.Value,Long)
            Else
                command.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Param4.HasValue = true) Then
                command.Parameters(13).Value = CType(Param4.Value,Long)
            Else
                command.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Param5.HasValue = true) Then
                command.Parameters(14).Value = CType(Param5.Value,Long)
            Else
                command.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Param6.HasValue = true) Then
                command.Parameters(15).Value = CType(Param6.Value,Long)
            Else
                command.Parameters(15).Value = Global.System.DBNull.Value
            End If
            command.Parameters(16).Value = CType(Original_Key,Long)
            If (IsNull_ProdNb.HasValue = true) Then
                command.Parameters(17).Value = CType(IsNull_ProdNb.Value,Integer)
            Else
                command.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Original_ProdNb.HasValue = true) Then
                command.Parameters(18).Value = CType(Original_ProdNb.Value,Long)
            Else
                command.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (IsNull_DosNb.HasValue = true) Then
                command.Parameters(19).Value = CType(IsNull_DosNb.Value,Integer)
            Else
                command.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Original_DosNb.HasValue = true) Then
                command.Parameters(20).Value = CType(Original_DosNb.Value,Long)
            Else
                command.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (IsNull_BID.HasValue = true) Then
                command.Parameters(21).Value = CType(IsNull_BID.Value,Integer)
            Else
                command.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Original_BID.HasValue = true) Then
                command.Parameters(22).Value = CType(Original_BID.Value,Long)
            Else
                command.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (IsNull_CID1.HasValue = true) Then
                command.Parameters(23).Value = CType(IsNull_CID1.Value,Integer)
            Else
                command.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Original_CID1.HasValue = true) Then
                command.Parameters(24).Value = CType(Original_CID1.Value,Long)
            Else
                command.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (IsNull_CID2.HasValue = true) Then
                command.Parameters(25).Value = CType(IsNull_CID2.Value,Integer)
            Else
                command.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Original_CID2.HasValue = true) Then
                command.Parameters(26).Value = CType(Original_CID2.Value,Long)
            Else
                command.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (IsNull_Retry.HasValue = true) Then
                command.Parameters(27).Value = CType(IsNull_Retry.Value,Integer)
            Else
                command.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Original_Retry.HasValue = true) Then
                command.Parameters(28).Value = CType(Original_Retry.Value,Long)
            Else
                command.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (IsNull_Delay.HasValue = true) Then
                command.Parameters(29).Value = CType(IsNull_Delay.Value,Integer)
            Else
                command.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (Original_Delay.HasValue = true) Then
                command.Parameters(30).Value = CType(Original_Delay.Value,Long)
            Else
                command.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (IsNull_Duration.HasValue = true) Then
                command.Parameters(31).Value = CType(IsNull_Duration.Value,Integer)
            Else
                command.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (Original_Duration.HasValue = true) Then
                command.Parameters(32).Value = CType(Original_Duration.Value,Long)
            Else
                command.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (IsNull_Function.HasValue = true) Then
                command.Parameters(33).Value = CType(IsNull_Function.Value,Integer)
            Else
                command.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Original_Function.HasValue = true) Then
                command.Parameters(34).Value = CType(Original_Function.Value,Long)
            Else
                command.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (IsNull_Param1.HasValue = true) Then
                command.Parameters(35).Value = CType(IsNull_Param1.Value,Integer)
            Else
                command.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Original_Param1.HasValue = true) Then
                command.Parameters(36).Value = CType(Original_Param1.Value,Long)
            Else
                command.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (IsNull_Param2.HasValue = true) Then
                command.Parameters(37).Value = CType(IsNull_Param2.Value,Integer)
            Else
                command.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Original_Param2.HasValue = true) Then
                command.Parameters(38).Value = CType(Original_Param2.Value,Long)
            Else
                command.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (IsNull_Param3.HasValue = true) Then
                command.Parameters(39).Value = CType(IsNull_Param3.Value,Integer)
            Else
                command.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Original_Param3.HasValue = true) Then
                command.Parameters(40).Value = CType(Original_Param3.Value,Long)
            Else
                command.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (IsNull_Param4.HasValue = true) Then
                command.Parameters(41).Value = CType(IsNull_Param4.Value,Integer)
            Else
                command.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Original_Param4.HasValue = true) Then
                command.Parameters(42).Value = CType(Original_Param4.Value,Long)
            Else
                command.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (IsNull_Param5.HasValue = true) Then
                command.Parameters(43).Value = CType(IsNull_Param5.Value,Integer)
            Else
                command.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Original_Param5.HasValue = true) Then
                command.Parameters(44).Value = CType(Original_Param5.Value,Long)
            Else
                command.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (IsNull_Param6.HasValue = true) Then
                command.Parameters(45).Value = CType(IsNull_Param6.Value,Integer)
            Else
                command.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Original_Param6.HasValue = true) Then
                command.Parameters(46).Value = CType(Original_Param6.Value,Long)
            Else
                command.Parameters(46).Value = Global.System.DBNull.Value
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
        
    End Class
    
End Namespace
