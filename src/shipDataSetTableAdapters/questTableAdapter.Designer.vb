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
    Partial Public Class questTableAdapter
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
            tableMapping.DataSetTable = "quest"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("NO", "NO")
            tableMapping.ColumnMappings.Add("分类", "分类")
            tableMapping.ColumnMappings.Add("任务名", "任务名")
            tableMapping.ColumnMappings.Add("有效性", "有效性")
            tableMapping.ColumnMappings.Add("繁体", "繁体")
            tableMapping.ColumnMappings.Add("日文", "日文")
            tableMapping.ColumnMappings.Add("EN", "EN")
            tableMapping.ColumnMappings.Add("角色1", "角色1")
            tableMapping.ColumnMappings.Add("角色2", "角色2")
            tableMapping.ColumnMappings.Add("角色3", "角色3")
            tableMapping.ColumnMappings.Add("角色4", "角色4")
            tableMapping.ColumnMappings.Add("角色5", "角色5")
            tableMapping.ColumnMappings.Add("类别", "类别")
            tableMapping.ColumnMappings.Add("委托地点", "委托地点")
            tableMapping.ColumnMappings.Add("委托人", "委托人")
            tableMapping.ColumnMappings.Add("难度", "难度")
            tableMapping.ColumnMappings.Add("需要技能", "需要技能")
            tableMapping.ColumnMappings.Add("文化圈", "文化圈")
            tableMapping.ColumnMappings.Add("期限", "期限")
            tableMapping.ColumnMappings.Add("定金", "定金")
            tableMapping.ColumnMappings.Add("报酬", "报酬")
            tableMapping.ColumnMappings.Add("内容", "内容")
            tableMapping.ColumnMappings.Add("冒声望条件", "冒声望条件")
            tableMapping.ColumnMappings.Add("商声望条件", "商声望条件")
            tableMapping.ColumnMappings.Add("战声望条件", "战声望条件")
            tableMapping.ColumnMappings.Add("坏名声条件", "坏名声条件")
            tableMapping.ColumnMappings.Add("声望上限", "声望上限")
            tableMapping.ColumnMappings.Add("国籍条件", "国籍条件")
            tableMapping.ColumnMappings.Add("职业条件", "职业条件")
            tableMapping.ColumnMappings.Add("前提任务条件", "前提任务条件")
            tableMapping.ColumnMappings.Add("前提发现物条件", "前提发现物条件")
            tableMapping.ColumnMappings.Add("必要入港条件", "必要入港条件")
            tableMapping.ColumnMappings.Add("选择概率", "选择概率")
            tableMapping.ColumnMappings.Add("年代条件", "年代条件")
            tableMapping.ColumnMappings.Add("完成地图条件", "完成地图条件")
            tableMapping.ColumnMappings.Add("获得经验值/声望", "获得经验值/声望")
            tableMapping.ColumnMappings.Add("是否发现物", "是否发现物")
            tableMapping.ColumnMappings.Add("发现物", "发现物")
            tableMapping.ColumnMappings.Add("dis繁体", "dis繁体")
            tableMapping.ColumnMappings.Add("dis日文", "dis日文")
            tableMapping.ColumnMappings.Add("disEN", "disEN")
            tableMapping.ColumnMappings.Add("发现物类别", "发现物类别")
            tableMapping.ColumnMappings.Add("发现物经验值/声望", "发现物经验值/声望")
            tableMapping.ColumnMappings.Add("发现物相关任务", "发现物相关任务")
            tableMapping.ColumnMappings.Add("获得道具", "获得道具")
            tableMapping.ColumnMappings.Add("下一个任务", "下一个任务")
            tableMapping.ColumnMappings.Add("年代称号", "年代称号")
            tableMapping.ColumnMappings.Add("任务步骤", "任务步骤")
            tableMapping.ColumnMappings.Add("传说触发条件", "传说触发条件")
            tableMapping.ColumnMappings.Add("学术限定", "学术限定")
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
            Me._commandCollection(0).CommandText = "SELECT ID, NO, 分类, 任务名, 有效性, 繁体, 日文, EN, 角色1, 角色2, 角色3, 角色4, 角色5, 类别, 委托地点, 委托人, 难度, 需要技能, 文化圈, 期限, 定金, 报酬, 内容, 冒声望条件, 商声望条件, 战声望条件, 坏名声条件, 声望上限, 国籍条件, 职业条件, 前提任务条件, 前提发现物条件, 必要入港条件, 选择概率, 年代条件, 完成地图条件, ""获得经验值/声望"", 是否发现物, 发现物, dis繁体, dis日文, disEN, 发现物类别, ""发现物经验值/声望"", 发现物相关任务, 获得道具, 下一个任务, 年代称号, 任务步骤, 传说触发条件, 学术限定 FROM quest"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As shipDataSet.questDataTable) As Integer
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
