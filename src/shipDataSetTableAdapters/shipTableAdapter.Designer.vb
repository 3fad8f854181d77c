Option Strict Off
Option Explicit On

Namespace shipDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class shipTableAdapter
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
            tableMapping.DataSetTable = "ship"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("NO", "NO")
            tableMapping.ColumnMappings.Add("中文", "中文")
            tableMapping.ColumnMappings.Add("繁体", "繁体")
            tableMapping.ColumnMappings.Add("日文", "日文")
            tableMapping.ColumnMappings.Add("有效性", "有效性")
            tableMapping.ColumnMappings.Add("冒", "冒")
            tableMapping.ColumnMappings.Add("商", "商")
            tableMapping.ColumnMappings.Add("战", "战")
            tableMapping.ColumnMappings.Add("船型", "船型")
            tableMapping.ColumnMappings.Add("动力", "动力")
            tableMapping.ColumnMappings.Add("大小", "大小")
            tableMapping.ColumnMappings.Add("类型", "类型")
            tableMapping.ColumnMappings.Add("初始材质", "初始材质")
            tableMapping.ColumnMappings.Add("耐", "耐")
            tableMapping.ColumnMappings.Add("纵", "纵")
            tableMapping.ColumnMappings.Add("横", "横")
            tableMapping.ColumnMappings.Add("划", "划")
            tableMapping.ColumnMappings.Add("转", "转")
            tableMapping.ColumnMappings.Add("抗", "抗")
            tableMapping.ColumnMappings.Add("甲", "甲")
            tableMapping.ColumnMappings.Add("必要船员", "必要船员")
            tableMapping.ColumnMappings.Add("初始船员", "初始船员")
            tableMapping.ColumnMappings.Add("初始炮仓", "初始炮仓")
            tableMapping.ColumnMappings.Add("初始仓库", "初始仓库")
            tableMapping.ColumnMappings.Add("辅助帆", "辅助帆")
            tableMapping.ColumnMappings.Add("船身炮", "船身炮")
            tableMapping.ColumnMappings.Add("船首炮", "船首炮")
            tableMapping.ColumnMappings.Add("船尾炮", "船尾炮")
            tableMapping.ColumnMappings.Add("强化上限", "强化上限")
            tableMapping.ColumnMappings.Add("主纵", "主纵")
            tableMapping.ColumnMappings.Add("副纵", "副纵")
            tableMapping.ColumnMappings.Add("主横", "主横")
            tableMapping.ColumnMappings.Add("副横", "副横")
            tableMapping.ColumnMappings.Add("抽奖NO", "抽奖NO")
            tableMapping.ColumnMappings.Add("技能", "技能")
            tableMapping.ColumnMappings.Add("pic", "pic")
            tableMapping.ColumnMappings.Add("造船技能", "造船技能")
            tableMapping.ColumnMappings.Add("造船天数", "造船天数")
            tableMapping.ColumnMappings.Add("标准价格", "标准价格")
            tableMapping.ColumnMappings.Add("文化圈", "文化圈")
            tableMapping.ColumnMappings.Add("发展度", "发展度")
            tableMapping.ColumnMappings.Add("说明", "说明")
            tableMapping.ColumnMappings.Add("总仓", "总仓")
            tableMapping.ColumnMappings.Add("缩写", "缩写")
            tableMapping.ColumnMappings.Add("EN", "EN")
            Me._adapter.TableMappings.Add(tableMapping)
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
            Me._commandCollection(0).CommandText = "SELECT ID, NO, 中文, 繁体, 日文, 有效性, 冒, 商, 战, 船型, 动力, 大小, 类型, 初始材质, 耐, 纵, 横, 划, 转, 抗, 甲, 必要船员, 初始船员, 初始炮仓, 初始仓库, 辅助帆, 船身炮, 船首炮, 船尾炮, 强化上限, 主纵, 副纵, 主横, 副横, 抽奖NO, 技能, pic, 造船技能, 造船天数, 标准价格, 文化圈, 发展度, 说明, 总仓, 缩写, EN FROM ship"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As shipDataSet.shipDataTable) As Integer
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
    End Class
End Namespace
