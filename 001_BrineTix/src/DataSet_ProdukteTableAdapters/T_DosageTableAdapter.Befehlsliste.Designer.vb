Option Strict Off
Option Explicit On

Namespace DataSet_ProdukteTableAdapters
    
    Partial Public Class T_DosageTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Devart.Data.SQLite.SQLiteCommand(22) {}
            Me._commandCollection(0) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ""Key"", ProdNb, DosNb, Beschreibung, Datum, Zeit, Version, Zuckerausgabe, "& _ 
                "Bechergroesse, Mixer, Locked, ProdSeqRowCount, ProdSeqStartKey, Zutat1, Zutat2, "& _ 
                "Zutat3, Zutat4, DosTyp FROM T_Dosage"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "UPDATE T_Dosage SET ""Key""=""Key""-? WHERE ""Key"" >?"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Dim Param1 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param1.ParameterName = "Param1"
            Param1.DbType = Global.System.Data.DbType.Int64
            Param1.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param1.Size = 8
            Param1.IsNullable = true
            Param1.SourceColumn = "Key"
            Me._commandCollection(1).Parameters.Add(Param1)
            Dim Param2 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param2.ParameterName = "Param2"
            Param2.DbType = Global.System.Data.DbType.Int64
            Param2.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param2.Size = 8
            Param2.IsNullable = true
            Param2.SourceColumn = "Key"
            Param2.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(1).Parameters.Add(Param2)
            Me._commandCollection(2) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "UPDATE T_Dosage SET ""ProdSeqStartKey""=""ProdSeqStartKey""-? WHERE ""ProdSeqStartK"& _ 
                "ey"" >?"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Dim Param3 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param3.ParameterName = "Param1"
            Param3.DbType = Global.System.Data.DbType.Int64
            Param3.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param3.Size = 8
            Param3.IsNullable = true
            Param3.SourceColumn = "ProdSeqStartKey"
            Me._commandCollection(2).Parameters.Add(Param3)
            Dim Param4 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param4.ParameterName = "Param2"
            Param4.DbType = Global.System.Data.DbType.Int64
            Param4.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param4.Size = 8
            Param4.IsNullable = true
            Param4.SourceColumn = "ProdSeqStartKey"
            Param4.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(2).Parameters.Add(Param4)
            Me._commandCollection(3) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "DELETE FROM T_Dosage WHERE ""ProdNb""=:ProdNb AND ""DosNb""=:DosNb"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Dim Param5 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param5.ParameterName = "ProdNb"
            Param5.DbType = Global.System.Data.DbType.Int64
            Param5.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param5.Size = 8
            Param5.IsNullable = true
            Param5.SourceColumn = "ProdNb"
            Param5.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(3).Parameters.Add(Param5)
            Dim Param6 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param6.ParameterName = "DosNb"
            Param6.DbType = Global.System.Data.DbType.Int64
            Param6.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param6.Size = 8
            Param6.IsNullable = true
            Param6.SourceColumn = "DosNb"
            Param6.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(3).Parameters.Add(Param6)
            Me._commandCollection(4) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "DELETE FROM T_Dosage WHERE ""ProdNb""=:ProdNb"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Dim Param7 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param7.ParameterName = "ProdNb"
            Param7.DbType = Global.System.Data.DbType.Int64
            Param7.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param7.Size = 8
            Param7.IsNullable = true
            Param7.SourceColumn = "ProdNb"
            Param7.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(4).Parameters.Add(Param7)
            Me._commandCollection(5) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT COUNT(*) FROM T_Dosage"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT COUNT(*) FROM T_Dosage WHERE ""ProdNb""=:ProdNb"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Dim Param8 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param8.ParameterName = "ProdNb"
            Param8.DbType = Global.System.Data.DbType.Int64
            Param8.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param8.Size = 8
            Param8.IsNullable = true
            Param8.SourceColumn = "ProdNb"
            Me._commandCollection(6).Parameters.Add(Param8)
            Me._commandCollection(7) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT COUNT(*) FROM T_Dosage WHERE ""ProdNb""=:ProdNb AND ""Locked""=:Locked"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Dim Param9 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param9.ParameterName = "ProdNb"
            Param9.DbType = Global.System.Data.DbType.Int64
            Param9.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param9.Size = 8
            Param9.IsNullable = true
            Param9.SourceColumn = "ProdNb"
            Me._commandCollection(7).Parameters.Add(Param9)
            Dim Param10 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param10.ParameterName = "Locked"
            Param10.DbType = Global.System.Data.DbType.Boolean
            Param10.SQLiteType = Devart.Data.SQLite.SQLiteType.Boolean
            Param10.Size = 1
            Param10.IsNullable = true
            Param10.SourceColumn = "Locked"
            Me._commandCollection(7).Parameters.Add(Param10)
            Me._commandCollection(8) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT MAX(DosNb) FROM T_Dosage WHERE ""ProdNb""=:ProdNb"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Dim Param11 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param11.ParameterName = "ProdNb"
            Param11.DbType = Global.System.Data.DbType.Int64
            Param11.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param11.Size = 8
            Param11.IsNullable = true
            Param11.SourceColumn = "ProdNb"
            Me._commandCollection(8).Parameters.Add(Param11)
            Me._commandCollection(9) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT MAX(""Key"") FROM T_Dosage"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT ""Key"", ProdNb, DosNb, Beschreibung, Datum, Zeit, Version, Zuckerausgabe, "& _ 
                "Bechergroesse, Mixer, Locked, ProdSeqRowCount, ProdSeqStartKey, Zutat1, Zutat2, "& _ 
                "Zutat3, Zutat4, DosTyp FROM T_Dosage WHERE (ProdNb = :ProdNb) AND (DosNb = :DosNb"& _ 
                ")"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Dim Param12 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param12.ParameterName = "ProdNb"
            Param12.DbType = Global.System.Data.DbType.Int64
            Param12.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param12.Size = 8
            Param12.IsNullable = true
            Param12.SourceColumn = "ProdNb"
            Me._commandCollection(10).Parameters.Add(Param12)
            Dim Param13 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param13.ParameterName = "DosNb"
            Param13.DbType = Global.System.Data.DbType.Int64
            Param13.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param13.Size = 8
            Param13.IsNullable = true
            Param13.SourceColumn = "DosNb"
            Me._commandCollection(10).Parameters.Add(Param13)
            Me._commandCollection(11) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT ""Key"", ProdNb, DosNb, Beschreibung, Datum, Zeit, Version, Zuckerausgabe, "& _ 
                "Bechergroesse, Mixer, Locked, ProdSeqRowCount, ProdSeqStartKey, Zutat1, Zutat2, "& _ 
                "Zutat3, Zutat4, DosTyp FROM T_Dosage WHERE (ProdNb = :ProdNb)"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Dim Param14 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param14.ParameterName = "ProdNb"
            Param14.DbType = Global.System.Data.DbType.Int64
            Param14.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param14.Size = 8
            Param14.IsNullable = true
            Param14.SourceColumn = "ProdNb"
            Me._commandCollection(11).Parameters.Add(Param14)
            Me._commandCollection(12) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT ""Key"", ProdNb, DosNb, Beschreibung, Datum, Zeit, Version, Zuckerausgabe, "& _ 
                "Bechergroesse, Mixer, Locked, ProdSeqRowCount, ProdSeqStartKey, Zutat1, Zutat2, "& _ 
                "Zutat3, Zutat4, DosTyp FROM T_Dosage WHERE (ProdNb = :ProdNb) AND (Zuckerausgabe"& _ 
                " = :Zuckerausgabe) AND (Bechergroesse = :Bechergroesse)"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Dim Param15 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param15.ParameterName = "ProdNb"
            Param15.DbType = Global.System.Data.DbType.Int64
            Param15.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param15.Size = 8
            Param15.IsNullable = true
            Param15.SourceColumn = "ProdNb"
            Me._commandCollection(12).Parameters.Add(Param15)
            Dim Param16 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param16.ParameterName = "Zuckerausgabe"
            Param16.DbType = Global.System.Data.DbType.Int64
            Param16.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param16.Size = 8
            Param16.IsNullable = true
            Param16.SourceColumn = "Zuckerausgabe"
            Me._commandCollection(12).Parameters.Add(Param16)
            Dim Param17 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param17.ParameterName = "Bechergroesse"
            Param17.DbType = Global.System.Data.DbType.Int64
            Param17.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param17.Size = 8
            Param17.IsNullable = true
            Param17.SourceColumn = "Bechergroesse"
            Me._commandCollection(12).Parameters.Add(Param17)
            Me._commandCollection(13) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "INSERT INTO T_Dosage (""Key"", ""ProdNb"", ""DosNb"", ""Beschreibung"", ""Datum"", ""Zeit"", "& _ 
                """Version"", ""Zuckerausgabe"", ""Bechergroesse"", ""DosTyp"", ""Mixer"", ""Locked"", """& _ 
                "ProdSeqStartKey"", ""ProdSeqRowCount"", ""Zutat1"", ""Zutat2"", ""Zutat3"", ""Zutat4"") VALUES ("& _ 
                ":Key, :ProdNb, :DosNb, :Beschreibung, :Datum, :Zeit, :Version,  :Zuckerausgabe, "& _ 
                ":Bechergroesse, :DosTyp, :Mixer, :Locked, :StartKey, :RowCount, :Zutat1, :Zutat2"& _ 
                ", :Zutat3, :Zutat4)"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Dim Param18 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param18.ParameterName = "Key"
            Param18.DbType = Global.System.Data.DbType.Int64
            Param18.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param18.Size = 8
            Param18.IsNullable = true
            Param18.SourceColumn = "Key"
            Me._commandCollection(13).Parameters.Add(Param18)
            Dim Param19 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param19.ParameterName = "ProdNb"
            Param19.DbType = Global.System.Data.DbType.Int64
            Param19.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param19.Size = 8
            Param19.IsNullable = true
            Param19.SourceColumn = "ProdNb"
            Me._commandCollection(13).Parameters.Add(Param19)
            Dim Param20 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param20.ParameterName = "DosNb"
            Param20.DbType = Global.System.Data.DbType.Int64
            Param20.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param20.Size = 8
            Param20.IsNullable = true
            Param20.SourceColumn = "DosNb"
            Me._commandCollection(13).Parameters.Add(Param20)
            Dim Param21 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param21.ParameterName = "Beschreibung"
            Param21.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            Param21.Size = 2147483647
            Param21.IsNullable = true
            Param21.SourceColumn = "Beschreibung"
            Me._commandCollection(13).Parameters.Add(Param21)
            Dim Param22 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param22.ParameterName = "Datum"
            Param22.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            Param22.Size = 2147483647
            Param22.IsNullable = true
            Param22.SourceColumn = "Datum"
            Me._commandCollection(13).Parameters.Add(Param22)
            Dim Param23 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param23.ParameterName = "Zeit"
            Param23.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            Param23.Size = 2147483647
            Param23.IsNullable = true
            Param23.SourceColumn = "Zeit"
            Me._commandCollection(13).Parameters.Add(Param23)
            Dim Param24 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param24.ParameterName = "Version"
            Param24.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            Param24.Size = 2147483647
            Param24.IsNullable = true
            Param24.SourceColumn = "Version"
            Me._commandCollection(13).Parameters.Add(Param24)
            Dim Param25 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param25.ParameterName = "Zuckerausgabe"
            Param25.DbType = Global.System.Data.DbType.Int64
            Param25.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param25.Size = 8
            Param25.IsNullable = true
            Param25.SourceColumn = "Zuckerausgabe"
            Me._commandCollection(13).Parameters.Add(Param25)
            Dim Param26 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param26.ParameterName = "Bechergroesse"
            Param26.DbType = Global.System.Data.DbType.Int64
            Param26.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param26.Size = 8
            Param26.IsNullable = true
            Param26.SourceColumn = "Bechergroesse"
            Me._commandCollection(13).Parameters.Add(Param26)
            Dim Param27 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param27.ParameterName = "DosTyp"
            Param27.DbType = Global.System.Data.DbType.Int64
            Param27.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param27.Size = 8
            Param27.IsNullable = true
            Param27.SourceColumn = "DosTyp"
            Me._commandCollection(13).Parameters.Add(Param27)
            Dim Param28 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param28.ParameterName = "Mixer"
            Param28.DbType = Global.System.Data.DbType.Int64
            Param28.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param28.Size = 8
            Param28.IsNullable = true
            Param28.SourceColumn = "Mixer"
            Me._commandCollection(13).Parameters.Add(Param28)
            Dim Param29 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param29.ParameterName = "Locked"
            Param29.DbType = Global.System.Data.DbType.Boolean
            Param29.SQLiteType = Devart.Data.SQLite.SQLiteType.Boolean
            Param29.Size = 1
            Param29.IsNullable = true
            Param29.SourceColumn = "Locked"
            Me._commandCollection(13).Parameters.Add(Param29)
            Dim Param30 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param30.ParameterName = "StartKey"
            Param30.DbType = Global.System.Data.DbType.Int64
            Param30.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param30.Size = 8
            Param30.IsNullable = true
            Param30.SourceColumn = "ProdSeqStartKey"
            Me._commandCollection(13).Parameters.Add(Param30)
            Dim Param31 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param31.ParameterName = "RowCount"
            Param31.DbType = Global.System.Data.DbType.Int64
            Param31.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param31.Size = 8
            Param31.IsNullable = true
            Param31.SourceColumn = "ProdSeqRowCount"
            Me._commandCollection(13).Parameters.Add(Param31)
            Dim Param32 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param32.ParameterName = "Zutat1"
            Param32.DbType = Global.System.Data.DbType.Int64
            Param32.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param32.Size = 8
            Param32.IsNullable = true
            Param32.SourceColumn = "Zutat1"
            Me._commandCollection(13).Parameters.Add(Param32)
            Dim Param33 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param33.ParameterName = "Zutat2"
            Param33.DbType = Global.System.Data.DbType.Int64
            Param33.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param33.Size = 8
            Param33.IsNullable = true
            Param33.SourceColumn = "Zutat2"
            Me._commandCollection(13).Parameters.Add(Param33)
            Dim Param34 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param34.ParameterName = "Zutat3"
            Param34.DbType = Global.System.Data.DbType.Int64
            Param34.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param34.Size = 8
            Param34.IsNullable = true
            Param34.SourceColumn = "Zutat3"
            Me._commandCollection(13).Parameters.Add(Param34)
            Dim Param35 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param35.ParameterName = "Zutat4"
            Param35.DbType = Global.System.Data.DbType.Int64
            Param35.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param35.Size = 8
            Param35.IsNullable = true
            Param35.SourceColumn = "Zutat4"
            Me._commandCollection(13).Parameters.Add(Param35)
            Me._commandCollection(14) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "UPDATE T_Dosage SET ""Beschreibung"" = :Beschreibung WHERE ""ProdNb""=:ProdNb AND ""D"& _ 
                "osNb""=:DosNb"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Dim Param36 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param36.ParameterName = "Beschreibung"
            Param36.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            Param36.Size = 2147483647
            Param36.IsNullable = true
            Param36.SourceColumn = "Beschreibung"
            Me._commandCollection(14).Parameters.Add(Param36)
            Dim Param37 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param37.ParameterName = "ProdNb"
            Param37.DbType = Global.System.Data.DbType.Int64
            Param37.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param37.Size = 8
            Param37.IsNullable = true
            Param37.SourceColumn = "ProdNb"
            Param37.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(14).Parameters.Add(Param37)
            Dim Param38 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param38.ParameterName = "DosNb"
            Param38.DbType = Global.System.Data.DbType.Int64
            Param38.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param38.Size = 8
            Param38.IsNullable = true
            Param38.SourceColumn = "DosNb"
            Param38.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(14).Parameters.Add(Param38)
            Me._commandCollection(15) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(15).Connection = Me.Connection
            Me._commandCollection(15).CommandText = "UPDATE T_Dosage SET ""Beschreibung"" = :Beschreibung, ""Bechergroesse"" = :Bechergroes"& _ 
                "se, ""DosTyp""=:DosTyp WHERE ""ProdNb""=:ProdNb AND ""DosNb""=:DosNb"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            Dim Param39 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param39.ParameterName = "Beschreibung"
            Param39.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            Param39.Size = 2147483647
            Param39.IsNullable = true
            Param39.SourceColumn = "Beschreibung"
            Me._commandCollection(15).Parameters.Add(Param39)
            Dim Param40 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param40.ParameterName = "Bechergroesse"
            Param40.DbType = Global.System.Data.DbType.Int64
            Param40.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param40.Size = 8
            Param40.IsNullable = true
            Param40.SourceColumn = "Bechergroesse"
            Me._commandCollection(15).Parameters.Add(Param40)
            Dim Param41 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param41.ParameterName = "DosTyp"
            Param41.DbType = Global.System.Data.DbType.Int64
            Param41.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param41.Size = 8
            Param41.IsNullable = true
            Param41.SourceColumn = "DosTyp"
            Me._commandCollection(15).Parameters.Add(Param41)
            Dim Param42 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param42.ParameterName = "ProdNb"
            Param42.DbType = Global.System.Data.DbType.Int64
            Param42.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param42.Size = 8
            Param42.IsNullable = true
            Param42.SourceColumn = "ProdNb"
            Param42.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(15).Parameters.Add(Param42)
            Dim Param43 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param43.ParameterName = "DosNb"
            Param43.DbType = Global.System.Data.DbType.Int64
            Param43.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param43.Size = 8
            Param43.IsNullable = true
            Param43.SourceColumn = "DosNb"
            Param43.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(15).Parameters.Add(Param43)
            Me._commandCollection(16) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(16).Connection = Me.Connection
            Me._commandCollection(16).CommandText = "UPDATE T_Dosage SET ""Datum"" = :Datum, ""Zeit"" = :Zeit, ""Version"" = :Version WHERE "& _ 
                """ProdNb""=:ProdNb AND ""DosNb""=:DosNb"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            Dim Param44 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param44.ParameterName = "Datum"
            Param44.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            Param44.Size = 2147483647
            Param44.IsNullable = true
            Param44.SourceColumn = "Datum"
            Me._commandCollection(16).Parameters.Add(Param44)
            Dim Param45 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param45.ParameterName = "Zeit"
            Param45.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            Param45.Size = 2147483647
            Param45.IsNullable = true
            Param45.SourceColumn = "Zeit"
            Me._commandCollection(16).Parameters.Add(Param45)
            Dim Param46 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param46.ParameterName = "Version"
            Param46.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            Param46.Size = 2147483647
            Param46.IsNullable = true
            Param46.SourceColumn = "Version"
            Me._commandCollection(16).Parameters.Add(Param46)
            Dim Param47 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param47.ParameterName = "ProdNb"
            Param47.DbType = Global.System.Data.DbType.Int64
            Param47.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param47.Size = 8
            Param47.IsNullable = true
            Param47.SourceColumn = "ProdNb"
            Param47.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(16).Parameters.Add(Param47)
            Dim Param48 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param48.ParameterName = "DosNb"
            Param48.DbType = Global.System.Data.DbType.Int64
            Param48.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param48.Size = 8
            Param48.IsNullable = true
            Param48.SourceColumn = "DosNb"
            Param48.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(16).Parameters.Add(Param48)
            Me._commandCollection(17) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(17).Connection = Me.Connection
            Me._commandCollection(17).CommandText = "UPDATE T_Dosage SET ""DosNb""=:DosNbNew WHERE ""DosNb""=:DosNbOld AND ""ProdNb""=:Pro"& _ 
                "dNb"
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
            Dim Param49 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param49.ParameterName = "DosNbNew"
            Param49.DbType = Global.System.Data.DbType.Int64
            Param49.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param49.Size = 8
            Param49.IsNullable = true
            Param49.SourceColumn = "DosNb"
            Me._commandCollection(17).Parameters.Add(Param49)
            Dim Param50 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param50.ParameterName = "DosNbOld"
            Param50.DbType = Global.System.Data.DbType.Int64
            Param50.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param50.Size = 8
            Param50.IsNullable = true
            Param50.SourceColumn = "DosNb"
            Param50.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(17).Parameters.Add(Param50)
            Dim Param51 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param51.ParameterName = "ProdNb"
            Param51.DbType = Global.System.Data.DbType.Int64
            Param51.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param51.Size = 8
            Param51.IsNullable = true
            Param51.SourceColumn = "ProdNb"
            Param51.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(17).Parameters.Add(Param51)
            Me._commandCollection(18) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(18).Connection = Me.Connection
            Me._commandCollection(18).CommandText = "UPDATE T_Dosage SET ""Key"" = :NewKey WHERE ""Key""=:OldKey"
            Me._commandCollection(18).CommandType = Global.System.Data.CommandType.Text
            Dim Param52 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param52.ParameterName = "NewKey"
            Param52.DbType = Global.System.Data.DbType.Int64
            Param52.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param52.Size = 8
            Param52.IsNullable = true
            Param52.SourceColumn = "Key"
            Me._commandCollection(18).Parameters.Add(Param52)
            Dim Param53 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param53.ParameterName = "OldKey"
            Param53.DbType = Global.System.Data.DbType.Int64
            Param53.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param53.Size = 8
            Param53.IsNullable = true
            Param53.SourceColumn = "Key"
            Param53.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(18).Parameters.Add(Param53)
            Me._commandCollection(19) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(19).Connection = Me.Connection
            Me._commandCollection(19).CommandText = "UPDATE T_Dosage SET ""Locked"" = :Locked WHERE ""ProdNb""=:ProdNb AND ""DosNb""=:DosNb"
            Me._commandCollection(19).CommandType = Global.System.Data.CommandType.Text
            Dim Param54 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param54.ParameterName = "Locked"
            Param54.DbType = Global.System.Data.DbType.Boolean
            Param54.SQLiteType = Devart.Data.SQLite.SQLiteType.Boolean
            Param54.Size = 1
            Param54.IsNullable = true
            Param54.SourceColumn = "Locked"
            Me._commandCollection(19).Parameters.Add(Param54)
            Dim Param55 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param55.ParameterName = "ProdNb"
            Param55.DbType = Global.System.Data.DbType.Int64
            Param55.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param55.Size = 8
            Param55.IsNullable = true
            Param55.SourceColumn = "ProdNb"
            Param55.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(19).Parameters.Add(Param55)
            Dim Param56 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param56.ParameterName = "DosNb"
            Param56.DbType = Global.System.Data.DbType.Int64
            Param56.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param56.Size = 8
            Param56.IsNullable = true
            Param56.SourceColumn = "DosNb"
            Param56.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(19).Parameters.Add(Param56)
            Me._commandCollection(20) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(20).Connection = Me.Connection
            Me._commandCollection(20).CommandText = "UPDATE T_Dosage SET ""ProdSeqRowCount"" = :ProdSeqRowCount, ""ProdSeqStartKey"" = :Pro"& _ 
                "dSeqStartKey WHERE ""ProdNb""=:ProdNb AND ""DosNb""=:DosNb"
            Me._commandCollection(20).CommandType = Global.System.Data.CommandType.Text
            Dim Param57 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param57.ParameterName = "ProdSeqRowCount"
            Param57.DbType = Global.System.Data.DbType.Int64
            Param57.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param57.Size = 8
            Param57.IsNullable = true
            Param57.SourceColumn = "ProdSeqRowCount"
            Me._commandCollection(20).Parameters.Add(Param57)
            Dim Param58 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param58.ParameterName = "ProdSeqStartKey"
            Param58.DbType = Global.System.Data.DbType.Int64
            Param58.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param58.Size = 8
            Param58.IsNullable = true
            Param58.SourceColumn = "ProdSeqStartKey"
            Me._commandCollection(20).Parameters.Add(Param58)
            Dim Param59 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param59.ParameterName = "ProdNb"
            Param59.DbType = Global.System.Data.DbType.Int64
            Param59.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param59.Size = 8
            Param59.IsNullable = true
            Param59.SourceColumn = "ProdNb"
            Param59.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(20).Parameters.Add(Param59)
            Dim Param60 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param60.ParameterName = "DosNb"
            Param60.DbType = Global.System.Data.DbType.Int64
            Param60.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param60.Size = 8
            Param60.IsNullable = true
            Param60.SourceColumn = "DosNb"
            Param60.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(20).Parameters.Add(Param60)
            Me._commandCollection(21) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(21).Connection = Me.Connection
            Me._commandCollection(21).CommandText = "UPDATE T_Dosage SET ""Zuckerausgabe"" = :Zuckerausgabe, ""Mixer"" = :Mixer WHERE ""Prod"& _ 
                "Nb""=:ProdNb AND ""DosNb""=:DosNb"
            Me._commandCollection(21).CommandType = Global.System.Data.CommandType.Text
            Dim Param61 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param61.ParameterName = "Zuckerausgabe"
            Param61.DbType = Global.System.Data.DbType.Int64
            Param61.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param61.Size = 8
            Param61.IsNullable = true
            Param61.SourceColumn = "Zuckerausgabe"
            Me._commandCollection(21).Parameters.Add(Param61)
            Dim Param62 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param62.ParameterName = "Mixer"
            Param62.DbType = Global.System.Data.DbType.Int64
            Param62.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param62.Size = 8
            Param62.IsNullable = true
            Param62.SourceColumn = "Mixer"
            Me._commandCollection(21).Parameters.Add(Param62)
            Dim Param63 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param63.ParameterName = "ProdNb"
            Param63.DbType = Global.System.Data.DbType.Int64
            Param63.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param63.Size = 8
            Param63.IsNullable = true
            Param63.SourceColumn = "ProdNb"
            Param63.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(21).Parameters.Add(Param63)
            Dim Param64 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param64.ParameterName = "DosNb"
            Param64.DbType = Global.System.Data.DbType.Int64
            Param64.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param64.Size = 8
            Param64.IsNullable = true
            Param64.SourceColumn = "DosNb"
            Param64.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(21).Parameters.Add(Param64)
            Me._commandCollection(22) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(22).Connection = Me.Connection
            Me._commandCollection(22).CommandText = "UPDATE T_Dosage SET ""Zutat1"" = :Zutat1, ""Zutat2"" = :Zutat2, ""Zutat3"" = :Zutat3, """& _ 
                "Zutat4"" = :Zutat4 WHERE ""ProdNb""=:ProdNb AND ""DosNb""=:DosNb"
            Me._commandCollection(22).CommandType = Global.System.Data.CommandType.Text
            Dim Param65 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param65.ParameterName = "Zutat1"
            Param65.DbType = Global.System.Data.DbType.Int64
            Param65.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param65.Size = 8
            Param65.IsNullable = true
            Param65.SourceColumn = "Zutat1"
            Me._commandCollection(22).Parameters.Add(Param65)
            Dim Param66 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param66.ParameterName = "Zutat2"
            Param66.DbType = Global.System.Data.DbType.Int64
            Param66.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param66.Size = 8
            Param66.IsNullable = true
            Param66.SourceColumn = "Zutat2"
            Me._commandCollection(22).Parameters.Add(Param66)
            Dim Param67 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param67.ParameterName = "Zutat3"
            Param67.DbType = Global.System.Data.DbType.Int64
            Param67.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param67.Size = 8
            Param67.IsNullable = true
            Param67.SourceColumn = "Zutat3"
            Me._commandCollection(22).Parameters.Add(Param67)
            Dim Param68 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param68.ParameterName = "Zutat4"
            Param68.DbType = Global.System.Data.DbType.Int64
            Param68.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param68.Size = 8
            Param68.IsNullable = true
            Param68.SourceColumn = "Zutat4"
            Me._commandCollection(22).Parameters.Add(Param68)
            Dim Param69 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param69.ParameterName = "ProdNb"
            Param69.DbType = Global.System.Data.DbType.Int64
            Param69.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param69.Size = 8
            Param69.IsNullable = true
            Param69.SourceColumn = "ProdNb"
            Param69.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(22).Parameters.Add(Param69)
            Dim Param70 As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            Param70.ParameterName = "DosNb"
            Param70.DbType = Global.System.Data.DbType.Int64
            Param70.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            Param70.Size = 8
            Param70.IsNullable = true
            Param70.SourceColumn = "DosNb"
            Param70.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(22).Parameters.Add(Param70)
        End Sub
        
    End Class
    
End Namespace
