Option Strict Off
Option Explicit On

Namespace shipDataSetTableAdapters
    
    Partial Public Class punishTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.Mono.Data.Sqlite.SqliteDataAdapter
        
        Private _connection As Global.Mono.Data.Sqlite.SqliteConnection
        
        Private _transaction As Global.Mono.Data.Sqlite.SqliteTransaction
        
        Private _commandCollection() As Global.Mono.Data.Sqlite.SqliteCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.Mono.Data.Sqlite.SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Property Connection() As Global.Mono.Data.Sqlite.SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.Mono.Data.Sqlite.SqliteCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Property Transaction() As Global.Mono.Data.Sqlite.SqliteTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.Mono.Data.Sqlite.SqliteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.Mono.Data.Sqlite.SqliteDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "punish"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("转向", "转向")
            tableMapping.ColumnMappings.Add("-25", "-25")
            tableMapping.ColumnMappings.Add("-24", "-24")
            tableMapping.ColumnMappings.Add("-23", "-23")
            tableMapping.ColumnMappings.Add("-22", "-22")
            tableMapping.ColumnMappings.Add("-21", "-21")
            tableMapping.ColumnMappings.Add("-20", "-20")
            tableMapping.ColumnMappings.Add("-19", "-19")
            tableMapping.ColumnMappings.Add("-18", "-18")
            tableMapping.ColumnMappings.Add("-17", "-17")
            tableMapping.ColumnMappings.Add("-16", "-16")
            tableMapping.ColumnMappings.Add("-15", "-15")
            tableMapping.ColumnMappings.Add("-14", "-14")
            tableMapping.ColumnMappings.Add("-13", "-13")
            tableMapping.ColumnMappings.Add("-12", "-12")
            tableMapping.ColumnMappings.Add("-11", "-11")
            tableMapping.ColumnMappings.Add("-10", "-10")
            tableMapping.ColumnMappings.Add("-9", "-9")
            tableMapping.ColumnMappings.Add("-8", "-8")
            tableMapping.ColumnMappings.Add("-7", "-7")
            tableMapping.ColumnMappings.Add("-6", "-6")
            tableMapping.ColumnMappings.Add("-5", "-5")
            tableMapping.ColumnMappings.Add("-4", "-4")
            tableMapping.ColumnMappings.Add("-3", "-3")
            tableMapping.ColumnMappings.Add("-2", "-2")
            tableMapping.ColumnMappings.Add("-1", "-1")
            tableMapping.ColumnMappings.Add("0", "0")
            tableMapping.ColumnMappings.Add("1", "1")
            tableMapping.ColumnMappings.Add("2", "2")
            tableMapping.ColumnMappings.Add("3", "3")
            tableMapping.ColumnMappings.Add("4", "4")
            tableMapping.ColumnMappings.Add("5", "5")
            tableMapping.ColumnMappings.Add("6", "6")
            tableMapping.ColumnMappings.Add("7", "7")
            tableMapping.ColumnMappings.Add("8", "8")
            tableMapping.ColumnMappings.Add("9", "9")
            tableMapping.ColumnMappings.Add("10", "10")
            tableMapping.ColumnMappings.Add("11", "11")
            tableMapping.ColumnMappings.Add("12", "12")
            tableMapping.ColumnMappings.Add("13", "13")
            tableMapping.ColumnMappings.Add("14", "14")
            tableMapping.ColumnMappings.Add("15", "15")
            tableMapping.ColumnMappings.Add("16", "16")
            tableMapping.ColumnMappings.Add("17", "17")
            tableMapping.ColumnMappings.Add("18", "18")
            tableMapping.ColumnMappings.Add("19", "19")
            tableMapping.ColumnMappings.Add("20", "20")
            tableMapping.ColumnMappings.Add("21", "21")
            tableMapping.ColumnMappings.Add("22", "22")
            tableMapping.ColumnMappings.Add("23", "23")
            tableMapping.ColumnMappings.Add("24", "24")
            tableMapping.ColumnMappings.Add("25", "25")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.InsertCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO punish (ID, 转向, ""-25"", ""-24"", ""-23"", ""-22"", ""-21"", ""-20"", ""-19"", ""-18"", ""-17"", ""-16"", ""-15"", ""-14"", ""-13"", ""-12"", ""-11"", ""-10"", ""-9"", ""-8"", ""-7"", ""-6"", ""-5"", ""-4"", ""-3"", ""-2"", ""-1"", ""0"", ""1"", ""2"", ""3"", ""4"", ""5"", ""6"", ""7"", ""8"", ""9"", ""10"", ""11"", ""12"", ""13"", ""14"", ""15"", ""16"", ""17"", ""18"", ""19"", ""20"", ""21"", ""22"", ""23"", ""24"", ""25"") VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("ID", Global.System.Data.DbType.Int16, 0, "ID", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("转向", Global.System.Data.DbType.Int16, 0, "转向", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-25", Global.System.Data.DbType.Int16, 0, "-25", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-24", Global.System.Data.DbType.Int16, 0, "-24", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-23", Global.System.Data.DbType.Int16, 0, "-23", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-22", Global.System.Data.DbType.Int16, 0, "-22", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-21", Global.System.Data.DbType.Int16, 0, "-21", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-20", Global.System.Data.DbType.Int16, 0, "-20", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-19", Global.System.Data.DbType.Int16, 0, "-19", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-18", Global.System.Data.DbType.Int16, 0, "-18", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-17", Global.System.Data.DbType.Int16, 0, "-17", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-16", Global.System.Data.DbType.Int16, 0, "-16", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-15", Global.System.Data.DbType.Int16, 0, "-15", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-14", Global.System.Data.DbType.Int16, 0, "-14", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-13", Global.System.Data.DbType.Int16, 0, "-13", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-12", Global.System.Data.DbType.Int16, 0, "-12", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-11", Global.System.Data.DbType.Int16, 0, "-11", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-10", Global.System.Data.DbType.Int16, 0, "-10", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-9", Global.System.Data.DbType.Int16, 0, "-9", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-8", Global.System.Data.DbType.Int16, 0, "-8", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-7", Global.System.Data.DbType.Int16, 0, "-7", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-6", Global.System.Data.DbType.Int16, 0, "-6", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-5", Global.System.Data.DbType.Int16, 0, "-5", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-4", Global.System.Data.DbType.Int16, 0, "-4", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-3", Global.System.Data.DbType.Int16, 0, "-3", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-2", Global.System.Data.DbType.Int16, 0, "-2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-1", Global.System.Data.DbType.Int16, 0, "-1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("0", Global.System.Data.DbType.Int16, 0, "0", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("1", Global.System.Data.DbType.Int16, 0, "1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("2", Global.System.Data.DbType.Int16, 0, "2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("3", Global.System.Data.DbType.Int16, 0, "3", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("4", Global.System.Data.DbType.Int16, 0, "4", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("5", Global.System.Data.DbType.Int16, 0, "5", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("6", Global.System.Data.DbType.Int16, 0, "6", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("7", Global.System.Data.DbType.Int16, 0, "7", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("8", Global.System.Data.DbType.Int16, 0, "8", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("9", Global.System.Data.DbType.Int16, 0, "9", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("10", Global.System.Data.DbType.Int16, 0, "10", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("11", Global.System.Data.DbType.Int16, 0, "11", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("12", Global.System.Data.DbType.Int16, 0, "12", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("13", Global.System.Data.DbType.Int16, 0, "13", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("14", Global.System.Data.DbType.Int16, 0, "14", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("15", Global.System.Data.DbType.Int16, 0, "15", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("16", Global.System.Data.DbType.Int16, 0, "16", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("17", Global.System.Data.DbType.Int16, 0, "17", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("18", Global.System.Data.DbType.Int16, 0, "18", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("19", Global.System.Data.DbType.Int16, 0, "19", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("20", Global.System.Data.DbType.Int16, 0, "20", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("21", Global.System.Data.DbType.Int16, 0, "21", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("22", Global.System.Data.DbType.Int16, 0, "22", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("23", Global.System.Data.DbType.Int16, 0, "23", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("24", Global.System.Data.DbType.Int16, 0, "24", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("25", Global.System.Data.DbType.Int16, 0, "25", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE punish SET ID = ?, 转向 = ?, ""-25"" = ?, ""-24"" = ?, ""-23"" = ?, ""-22"" = ?, ""-21"" = ?, ""-20"" = ?, ""-19"" = ?, ""-18"" = ?, ""-17"" = ?, ""-16"" = ?, ""-15"" = ?, ""-14"" = ?, ""-13"" = ?, ""-12"" = ?, ""-11"" = ?, ""-10"" = ?, ""-9"" = ?, ""-8"" = ?, ""-7"" = ?, ""-6"" = ?, ""-5"" = ?, ""-4"" = ?, ""-3"" = ?, ""-2"" = ?, ""-1"" = ?, ""0"" = ?, ""1"" = ?, ""2"" = ?, ""3"" = ?, ""4"" = ?, ""5"" = ?, ""6"" = ?, ""7"" = ?, ""8"" = ?, ""9"" = ?, ""10"" = ?, ""11"" = ?, ""12"" = ?, ""13"" = ?, ""14"" = ?, ""15"" = ?, ""16"" = ?, ""17"" = ?, ""18"" = ?, ""19"" = ?, ""20"" = ?, ""21"" = ?, ""22"" = ?, ""23"" = ?, ""24"" = ?, ""25"" = ? WHERE (ID IS ?) AND (转向 IS ?) AND (""-25"" IS ?) AND (""-24"" IS ?) AND (""-23"" IS ?) AND (""-22"" IS ?) AND (""-21"" IS ?) AND (""-20"" IS ?) AND (""-19"" IS ?) AND (""-18"" IS ?) AND (""-17"" IS ?) AND (""-16"" IS ?) AND (""-15"" IS ?) AND (""-14"" IS ?) AND (""-13"" IS ?) AND (""-12"" IS ?) AND (""-11"" IS ?) AND (""-10"" IS ?) AND (""-9"" IS ?) AND (""-8"" IS ?) AND (""-7"" IS ?) AND (""-6"" IS ?) AND (""-5"" IS ?) AND (""-4"" IS ?) AND (""-3"" IS ?) AND (""-2"" IS ?) AND (""-1"" IS ?) AND (""0"" IS ?) AND (""1"" IS ?) AND (""2"" IS ?) AND (""3"" IS ?) AND (""4"" IS ?) AND (""5"" IS ?) AND (""6"" IS ?) AND (""7"" IS ?) AND (""8"" IS ?) AND (""9"" IS ?) AND (""10"" IS ?) AND (""11"" IS ?) AND (""12"" IS ?) AND (""13"" IS ?) AND (""14"" IS ?) AND (""15"" IS ?) AND (""16"" IS ?) AND (""17"" IS ?) AND (""18"" IS ?) AND (""19"" IS ?) AND (""20"" IS ?) AND (""21"" IS ?) AND (""22"" IS ?) AND (""23"" IS ?) AND (""24"" IS ?) AND (""25"" IS ?)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("ID", Global.System.Data.DbType.Int16, 0, "ID", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("转向", Global.System.Data.DbType.Int16, 0, "转向", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-25", Global.System.Data.DbType.Int16, 0, "-25", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-24", Global.System.Data.DbType.Int16, 0, "-24", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-23", Global.System.Data.DbType.Int16, 0, "-23", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-22", Global.System.Data.DbType.Int16, 0, "-22", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-21", Global.System.Data.DbType.Int16, 0, "-21", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-20", Global.System.Data.DbType.Int16, 0, "-20", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-19", Global.System.Data.DbType.Int16, 0, "-19", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-18", Global.System.Data.DbType.Int16, 0, "-18", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-17", Global.System.Data.DbType.Int16, 0, "-17", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-16", Global.System.Data.DbType.Int16, 0, "-16", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-15", Global.System.Data.DbType.Int16, 0, "-15", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-14", Global.System.Data.DbType.Int16, 0, "-14", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-13", Global.System.Data.DbType.Int16, 0, "-13", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-12", Global.System.Data.DbType.Int16, 0, "-12", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-11", Global.System.Data.DbType.Int16, 0, "-11", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-10", Global.System.Data.DbType.Int16, 0, "-10", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-9", Global.System.Data.DbType.Int16, 0, "-9", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-8", Global.System.Data.DbType.Int16, 0, "-8", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-7", Global.System.Data.DbType.Int16, 0, "-7", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-6", Global.System.Data.DbType.Int16, 0, "-6", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-5", Global.System.Data.DbType.Int16, 0, "-5", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-4", Global.System.Data.DbType.Int16, 0, "-4", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-3", Global.System.Data.DbType.Int16, 0, "-3", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-2", Global.System.Data.DbType.Int16, 0, "-2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("-1", Global.System.Data.DbType.Int16, 0, "-1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("0", Global.System.Data.DbType.Int16, 0, "0", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("1", Global.System.Data.DbType.Int16, 0, "1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("2", Global.System.Data.DbType.Int16, 0, "2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("3", Global.System.Data.DbType.Int16, 0, "3", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("4", Global.System.Data.DbType.Int16, 0, "4", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("5", Global.System.Data.DbType.Int16, 0, "5", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("6", Global.System.Data.DbType.Int16, 0, "6", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("7", Global.System.Data.DbType.Int16, 0, "7", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("8", Global.System.Data.DbType.Int16, 0, "8", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("9", Global.System.Data.DbType.Int16, 0, "9", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("10", Global.System.Data.DbType.Int16, 0, "10", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("11", Global.System.Data.DbType.Int16, 0, "11", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("12", Global.System.Data.DbType.Int16, 0, "12", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("13", Global.System.Data.DbType.Int16, 0, "13", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("14", Global.System.Data.DbType.Int16, 0, "14", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("15", Global.System.Data.DbType.Int16, 0, "15", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("16", Global.System.Data.DbType.Int16, 0, "16", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("17", Global.System.Data.DbType.Int16, 0, "17", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("18", Global.System.Data.DbType.Int16, 0, "18", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("19", Global.System.Data.DbType.Int16, 0, "19", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("20", Global.System.Data.DbType.Int16, 0, "20", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("21", Global.System.Data.DbType.Int16, 0, "21", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("22", Global.System.Data.DbType.Int16, 0, "22", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("23", Global.System.Data.DbType.Int16, 0, "23", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("24", Global.System.Data.DbType.Int16, 0, "24", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("25", Global.System.Data.DbType.Int16, 0, "25", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_ID", Global.System.Data.DbType.Int16, 0, "ID", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_转向", Global.System.Data.DbType.Int16, 0, "转向", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_-25", Global.System.Data.DbType.Int16, 0, "-25", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_-24", Global.System.Data.DbType.Int16, 0, "-24", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_-23", Global.System.Data.DbType.Int16, 0, "-23", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_-22", Global.System.Data.DbType.Int16, 0, "-22", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_-21", Global.System.Data.DbType.Int16, 0, "-21", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_-20", Global.System.Data.DbType.Int16, 0, "-20", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_-19", Global.System.Data.DbType.Int16, 0, "-19", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_-18", Global.System.Data.DbType.Int16, 0, "-18", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_-17", Global.System.Data.DbType.Int16, 0, "-17", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_-16", Global.System.Data.DbType.Int16, 0, "-16", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_-15", Global.System.Data.DbType.Int16, 0, "-15", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_-14", Global.System.Data.DbType.Int16, 0, "-14", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_-13", Global.System.Data.DbType.Int16, 0, "-13", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_-12", Global.System.Data.DbType.Int16, 0, "-12", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_-11", Global.System.Data.DbType.Int16, 0, "-11", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_-10", Global.System.Data.DbType.Int16, 0, "-10", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_-9", Global.System.Data.DbType.Int16, 0, "-9", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_-8", Global.System.Data.DbType.Int16, 0, "-8", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_-7", Global.System.Data.DbType.Int16, 0, "-7", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_-6", Global.System.Data.DbType.Int16, 0, "-6", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_-5", Global.System.Data.DbType.Int16, 0, "-5", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_-4", Global.System.Data.DbType.Int16, 0, "-4", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_-3", Global.System.Data.DbType.Int16, 0, "-3", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_-2", Global.System.Data.DbType.Int16, 0, "-2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_-1", Global.System.Data.DbType.Int16, 0, "-1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_0", Global.System.Data.DbType.Int16, 0, "0", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_1", Global.System.Data.DbType.Int16, 0, "1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_2", Global.System.Data.DbType.Int16, 0, "2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_3", Global.System.Data.DbType.Int16, 0, "3", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_4", Global.System.Data.DbType.Int16, 0, "4", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_5", Global.System.Data.DbType.Int16, 0, "5", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_6", Global.System.Data.DbType.Int16, 0, "6", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_7", Global.System.Data.DbType.Int16, 0, "7", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_8", Global.System.Data.DbType.Int16, 0, "8", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_9", Global.System.Data.DbType.Int16, 0, "9", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_10", Global.System.Data.DbType.Int16, 0, "10", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_11", Global.System.Data.DbType.Int16, 0, "11", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_12", Global.System.Data.DbType.Int16, 0, "12", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_13", Global.System.Data.DbType.Int16, 0, "13", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_14", Global.System.Data.DbType.Int16, 0, "14", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_15", Global.System.Data.DbType.Int16, 0, "15", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_16", Global.System.Data.DbType.Int16, 0, "16", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_17", Global.System.Data.DbType.Int16, 0, "17", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_18", Global.System.Data.DbType.Int16, 0, "18", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_19", Global.System.Data.DbType.Int16, 0, "19", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_20", Global.System.Data.DbType.Int16, 0, "20", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_21", Global.System.Data.DbType.Int16, 0, "21", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_22", Global.System.Data.DbType.Int16, 0, "22", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_23", Global.System.Data.DbType.Int16, 0, "23", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_24", Global.System.Data.DbType.Int16, 0, "24", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_25", Global.System.Data.DbType.Int16, 0, "25", Global.System.Data.DataRowVersion.Original))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.Mono.Data.Sqlite.SqliteConnection()
            Me._connection.ConnectionString = Global.DOL_ShipMaker.My.MySettings.Default.shipConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.Mono.Data.Sqlite.SqliteCommand(0) {}
            Me._commandCollection(0) = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ID, 转向, ""-25"", ""-24"", ""-23"", ""-22"", ""-21"", ""-20"", ""-19"", ""-18"", ""-17"", ""-16"", ""-15"", ""-14"", ""-13"", ""-12"", ""-11"", ""-10"", ""-9"", ""-8"", ""-7"", ""-6"", ""-5"", ""-4"", ""-3"", ""-2"", ""-1"", ""0"", ""1"", ""2"", ""3"", ""4"", ""5"", ""6"", ""7"", ""8"", ""9"", ""10"", ""11"", ""12"", ""13"", ""14"", ""15"", ""16"", ""17"", ""18"", ""19"", ""20"", ""21"", ""22"", ""23"", ""24"", ""25"" FROM punish"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As shipDataSet.punishDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal ID As Short,  _
                    ByVal 转向 As Short?,  _
                    ByVal __25 As Short?,  _
                    ByVal __24 As Short?,  _
                    ByVal __23 As Short?,  _
                    ByVal __22 As Short?,  _
                    ByVal __21 As Short?,  _
                    ByVal __20 As Short?,  _
                    ByVal __19 As Short?,  _
                    ByVal __18 As Short?,  _
                    ByVal __17 As Short?,  _
                    ByVal __16 As Short?,  _
                    ByVal __15 As Short?,  _
                    ByVal __14 As Short?,  _
                    ByVal __13 As Short?,  _
                    ByVal __12 As Short?,  _
                    ByVal __11 As Short?,  _
                    ByVal __10 As Short?,  _
                    ByVal __9 As Short?,  _
                    ByVal __8 As Short?,  _
                    ByVal __7 As Short?,  _
                    ByVal __6 As Short?,  _
                    ByVal __5 As Short?,  _
                    ByVal __4 As Short?,  _
                    ByVal __3 As Short?,  _
                    ByVal __2 As Short?,  _
                    ByVal __1 As Short?,  _
                    ByVal _0 As Short?,  _
                    ByVal _1 As Short?,  _
                    ByVal _2 As Short?,  _
                    ByVal _3 As Short?,  _
                    ByVal _4 As Short?,  _
                    ByVal _5 As Short?,  _
                    ByVal _6 As Short?,  _
                    ByVal _7 As Short?,  _
                    ByVal _8 As Short?,  _
                    ByVal _9 As Short?,  _
                    ByVal _10 As Short?,  _
                    ByVal _11 As Short?,  _
                    ByVal _12 As Short?,  _
                    ByVal _13 As Short?,  _
                    ByVal _14 As Short?,  _
                    ByVal _15 As Short?,  _
                    ByVal _16 As Short?,  _
                    ByVal _17 As Short?,  _
                    ByVal _18 As Short?,  _
                    ByVal _19 As Short?,  _
                    ByVal _20 As Short?,  _
                    ByVal _21 As Short?,  _
                    ByVal _22 As Short?,  _
                    ByVal _23 As Short?,  _
                    ByVal _24 As Short?,  _
                    ByVal _25 As Short?,  _
                    ByVal Original_ID As Short,  _
                    ByVal Original_转向 As Short?,  _
                    ByVal _Original__25 As Short?,  _
                    ByVal _Original__24 As Short?,  _
                    ByVal _Original__23 As Short?,  _
                    ByVal _Original__22 As Short?,  _
                    ByVal _Original__21 As Short?,  _
                    ByVal _Original__20 As Short?,  _
                    ByVal _Original__19 As Short?,  _
                    ByVal _Original__18 As Short?,  _
                    ByVal _Original__17 As Short?,  _
                    ByVal _Original__16 As Short?,  _
                    ByVal _Original__15 As Short?,  _
                    ByVal _Original__14 As Short?,  _
                    ByVal _Original__13 As Short?,  _
                    ByVal _Original__12 As Short?,  _
                    ByVal _Original__11 As Short?,  _
                    ByVal _Original__10 As Short?,  _
                    ByVal _Original__9 As Short?,  _
                    ByVal _Original__8 As Short?,  _
                    ByVal _Original__7 As Short?,  _
                    ByVal _Original__6 As Short?,  _
                    ByVal _Original__5 As Short?,  _
                    ByVal _Original__4 As Short?,  _
                    ByVal _Original__3 As Short?,  _
                    ByVal _Original__2 As Short?,  _
                    ByVal _Original__1 As Short?,  _
                    ByVal Original_0 As Short?,  _
                    ByVal Original_1 As Short?,  _
                    ByVal Original_2 As Short?,  _
                    ByVal Original_3 As Short?,  _
                    ByVal Original_4 As Short?,  _
                    ByVal Original_5 As Short?,  _
                    ByVal Original_6 As Short?,  _
                    ByVal Original_7 As Short?,  _
                    ByVal Original_8 As Short?,  _
                    ByVal Original_9 As Short?,  _
                    ByVal Original_10 As Short?,  _
                    ByVal Original_11 As Short?,  _
                    ByVal Original_12 As Short?,  _
                    ByVal Original_13 As Short?,  _
                    ByVal Original_14 As Short?,  _
                    ByVal Original_15 As Short?,  _
                    ByVal Original_16 As Short?,  _
                    ByVal Original_17 As Short?,  _
                    ByVal Original_18 As Short?,  _
                    ByVal Original_19 As Short?,  _
                    ByVal Original_20 As Short?,  _
                    ByVal Original_21 As Short?,  _
                    ByVal Original_22 As Short?,  _
                    ByVal Original_23 As Short?,  _
                    ByVal Original_24 As Short?,  _
                    ByVal Original_25 As Short?) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ID,Short)
            If (转向.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(转向.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (__25.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(__25.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (__24.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(__24.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (__23.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(__23.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (__22.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(__22.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (__21.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(__21.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (__20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(__20.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (__19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(__19.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (__18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(__18.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (__17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(__17.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (__16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(__16.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (__15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(__15.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (__14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(__14.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (__13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(__13.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (__12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(__12.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (__11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(__11.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (__10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(__10.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (__9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(__9.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (__8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(__8.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (__7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(__7.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (__6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(__6.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (__5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(__5.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (__4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(__4.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (__3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(__3.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (__2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(__2.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (__1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(__1.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (_0.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(_0.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (_1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(_1.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (_2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(_2.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (_3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(_3.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (_4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(_4.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (_5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(_5.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (_6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(_6.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (_7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(_7.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (_8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(_8.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (_9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(_9.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (_10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(_10.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (_11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(_11.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (_12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(_12.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (_13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(_13.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (_14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(_14.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (_15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(_15.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (_16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(_16.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (_17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(_17.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (_18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(_18.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (_19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(_19.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (_20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(_20.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (_21.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(_21.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (_22.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(_22.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (_23.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(_23.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (_24.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(_24.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (_25.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(_25.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_ID,Short)
            If (Original_转向.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_转向.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (_Original__25.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(_Original__25.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (_Original__24.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(_Original__24.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (_Original__23.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(_Original__23.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (_Original__22.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(_Original__22.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (_Original__21.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(_Original__21.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (_Original__20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(_Original__20.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (_Original__19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(_Original__19.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (_Original__18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(_Original__18.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (_Original__17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(_Original__17.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (_Original__16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(_Original__16.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (_Original__15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(_Original__15.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (_Original__14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(_Original__14.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (_Original__13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(_Original__13.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (_Original__12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(_Original__12.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (_Original__11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(_Original__11.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (_Original__10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(_Original__10.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (_Original__9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(_Original__9.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (_Original__8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(_Original__8.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (_Original__7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(_Original__7.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (_Original__6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(_Original__6.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (_Original__5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(_Original__5.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (_Original__4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(_Original__4.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (_Original__3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(_Original__3.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (_Original__2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(_Original__2.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (_Original__1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(_Original__1.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (Original_0.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_0.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_1.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (Original_2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_2.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Original_3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_3.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (Original_4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_4.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Original_5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_5.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (Original_6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_6.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (Original_7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_7.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (Original_8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_8.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Original_9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_9.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (Original_10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_10.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Original_11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_11.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (Original_12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_12.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Original_13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_13.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (Original_14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_14.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Original_15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_15.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (Original_16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_16.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (Original_17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_17.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (Original_18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_18.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (Original_19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_19.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (Original_20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_20.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (Original_21.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_21.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (Original_22.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_22.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (Original_23.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_23.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (Original_24.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_24.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (Original_25.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_25.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal ID As Short,  _
                    ByVal 转向 As Global.System.Nullable(Of Short),  _
                    ByVal __25 As Global.System.Nullable(Of Short),  _
                    ByVal __24 As Global.System.Nullable(Of Short),  _
                    ByVal __23 As Global.System.Nullable(Of Short),  _
                    ByVal __22 As Global.System.Nullable(Of Short),  _
                    ByVal __21 As Global.System.Nullable(Of Short),  _
                    ByVal __20 As Global.System.Nullable(Of Short),  _
                    ByVal __19 As Global.System.Nullable(Of Short),  _
                    ByVal __18 As Global.System.Nullable(Of Short),  _
                    ByVal __17 As Global.System.Nullable(Of Short),  _
                    ByVal __16 As Global.System.Nullable(Of Short),  _
                    ByVal __15 As Global.System.Nullable(Of Short),  _
                    ByVal __14 As Global.System.Nullable(Of Short),  _
                    ByVal __13 As Global.System.Nullable(Of Short),  _
                    ByVal __12 As Global.System.Nullable(Of Short),  _
                    ByVal __11 As Global.System.Nullable(Of Short),  _
                    ByVal __10 As Global.System.Nullable(Of Short),  _
                    ByVal __9 As Global.System.Nullable(Of Short),  _
                    ByVal __8 As Global.System.Nullable(Of Short),  _
                    ByVal __7 As Global.System.Nullable(Of Short),  _
                    ByVal __6 As Global.System.Nullable(Of Short),  _
                    ByVal __5 As Global.System.Nullable(Of Short),  _
                    ByVal __4 As Global.System.Nullable(Of Short),  _
                    ByVal __3 As Global.System.Nullable(Of Short),  _
                    ByVal __2 As Global.System.Nullable(Of Short),  _
                    ByVal __1 As Global.System.Nullable(Of Short),  _
                    ByVal _0 As Global.System.Nullable(Of Short),  _
                    ByVal _1 As Global.System.Nullable(Of Short),  _
                    ByVal _2 As Global.System.Nullable(Of Short),  _
                    ByVal _3 As Global.System.Nullable(Of Short),  _
                    ByVal _4 As Global.System.Nullable(Of Short),  _
                    ByVal _5 As Global.System.Nullable(Of Short),  _
                    ByVal _6 As Global.System.Nullable(Of Short),  _
                    ByVal _7 As Global.System.Nullable(Of Short),  _
                    ByVal _8 As Global.System.Nullable(Of Short),  _
                    ByVal _9 As Global.System.Nullable(Of Short),  _
                    ByVal _10 As Global.System.Nullable(Of Short),  _
                    ByVal _11 As Global.System.Nullable(Of Short),  _
                    ByVal _12 As Global.System.Nullable(Of Short),  _
                    ByVal _13 As Global.System.Nullable(Of Short),  _
                    ByVal _14 As Global.System.Nullable(Of Short),  _
                    ByVal _15 As Global.System.Nullable(Of Short),  _
                    ByVal _16 As Global.System.Nullable(Of Short),  _
                    ByVal _17 As Global.System.Nullable(Of Short),  _
                    ByVal _18 As Global.System.Nullable(Of Short),  _
                    ByVal _19 As Global.System.Nullable(Of Short),  _
                    ByVal _20 As Global.System.Nullable(Of Short),  _
                    ByVal _21 As Global.System.Nullable(Of Short),  _
                    ByVal _22 As Global.System.Nullable(Of Short),  _
                    ByVal _23 As Global.System.Nullable(Of Short),  _
                    ByVal _24 As Global.System.Nullable(Of Short),  _
                    ByVal _25 As Global.System.Nullable(Of Short)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(ID,Short)
            If (转向.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(转向.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (__25.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(__25.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (__24.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(__24.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (__23.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(__23.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (__22.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(__22.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (__21.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(__21.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (__20.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(__20.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (__19.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(__19.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (__18.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(__18.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (__17.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(__17.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (__16.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(__16.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (__15.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(__15.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (__14.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(__14.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (__13.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(__13.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (__12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(__12.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (__11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(__11.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (__10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(__10.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (__9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(__9.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (__8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(__8.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (__7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(__7.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (__6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(__6.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (__5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(__5.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (__4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(__4.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (__3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(__3.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (__2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(__2.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (__1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(__1.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (_0.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(_0.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (_1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(_1.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (_2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(_2.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (_3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(_3.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (_4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(_4.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (_5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(_5.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (_6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(_6.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (_7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(_7.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (_8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(_8.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (_9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(_9.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (_10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(_10.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (_11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(_11.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (_12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(_12.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (_13.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(_13.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (_14.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(_14.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (_15.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(_15.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (_16.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(_16.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (_17.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(_17.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (_18.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(_18.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (_19.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(_19.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (_20.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(_20.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (_21.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(_21.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (_22.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(_22.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (_23.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(_23.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (_24.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(_24.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (_25.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(_25.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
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
