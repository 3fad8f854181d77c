Option Strict Off
Option Explicit On

Partial Public Class shipDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class questDataTable
        Inherits Global.System.Data.TypedTableBase(Of questRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnNO As Global.System.Data.DataColumn
        
        Private column分类 As Global.System.Data.DataColumn
        
        Private column任务名 As Global.System.Data.DataColumn
        
        Private column有效性 As Global.System.Data.DataColumn
        
        Private column繁体 As Global.System.Data.DataColumn
        
        Private column日文 As Global.System.Data.DataColumn
        
        Private columnEN As Global.System.Data.DataColumn
        
        Private column角色1 As Global.System.Data.DataColumn
        
        Private column角色2 As Global.System.Data.DataColumn
        
        Private column角色3 As Global.System.Data.DataColumn
        
        Private column角色4 As Global.System.Data.DataColumn
        
        Private column角色5 As Global.System.Data.DataColumn
        
        Private column类别 As Global.System.Data.DataColumn
        
        Private column委托地点 As Global.System.Data.DataColumn
        
        Private column委托人 As Global.System.Data.DataColumn
        
        Private column难度 As Global.System.Data.DataColumn
        
        Private column需要技能 As Global.System.Data.DataColumn
        
        Private column文化圈 As Global.System.Data.DataColumn
        
        Private column期限 As Global.System.Data.DataColumn
        
        Private column定金 As Global.System.Data.DataColumn
        
        Private column报酬 As Global.System.Data.DataColumn
        
        Private column内容 As Global.System.Data.DataColumn
        
        Private column冒声望条件 As Global.System.Data.DataColumn
        
        Private column商声望条件 As Global.System.Data.DataColumn
        
        Private column战声望条件 As Global.System.Data.DataColumn
        
        Private column坏名声条件 As Global.System.Data.DataColumn
        
        Private column声望上限 As Global.System.Data.DataColumn
        
        Private column国籍条件 As Global.System.Data.DataColumn
        
        Private column职业条件 As Global.System.Data.DataColumn
        
        Private column前提任务条件 As Global.System.Data.DataColumn
        
        Private column前提发现物条件 As Global.System.Data.DataColumn
        
        Private column必要入港条件 As Global.System.Data.DataColumn
        
        Private column选择概率 As Global.System.Data.DataColumn
        
        Private column年代条件 As Global.System.Data.DataColumn
        
        Private column完成地图条件 As Global.System.Data.DataColumn
        
        Private _column获得经验值_声望 As Global.System.Data.DataColumn
        
        Private column是否发现物 As Global.System.Data.DataColumn
        
        Private column发现物 As Global.System.Data.DataColumn
        
        Private columndis繁体 As Global.System.Data.DataColumn
        
        Private columndis日文 As Global.System.Data.DataColumn
        
        Private columndisEN As Global.System.Data.DataColumn
        
        Private column发现物类别 As Global.System.Data.DataColumn
        
        Private _column发现物经验值_声望 As Global.System.Data.DataColumn
        
        Private column发现物相关任务 As Global.System.Data.DataColumn
        
        Private column获得道具 As Global.System.Data.DataColumn
        
        Private column下一个任务 As Global.System.Data.DataColumn
        
        Private column年代称号 As Global.System.Data.DataColumn
        
        Private column任务步骤 As Global.System.Data.DataColumn
        
        Private column传说触发条件 As Global.System.Data.DataColumn
        
        Private column学术限定 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "quest"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnNO = MyBase.Columns("NO")
            Me.column分类 = MyBase.Columns("分类")
            Me.column任务名 = MyBase.Columns("任务名")
            Me.column有效性 = MyBase.Columns("有效性")
            Me.column繁体 = MyBase.Columns("繁体")
            Me.column日文 = MyBase.Columns("日文")
            Me.columnEN = MyBase.Columns("EN")
            Me.column角色1 = MyBase.Columns("角色1")
            Me.column角色2 = MyBase.Columns("角色2")
            Me.column角色3 = MyBase.Columns("角色3")
            Me.column角色4 = MyBase.Columns("角色4")
            Me.column角色5 = MyBase.Columns("角色5")
            Me.column类别 = MyBase.Columns("类别")
            Me.column委托地点 = MyBase.Columns("委托地点")
            Me.column委托人 = MyBase.Columns("委托人")
            Me.column难度 = MyBase.Columns("难度")
            Me.column需要技能 = MyBase.Columns("需要技能")
            Me.column文化圈 = MyBase.Columns("文化圈")
            Me.column期限 = MyBase.Columns("期限")
            Me.column定金 = MyBase.Columns("定金")
            Me.column报酬 = MyBase.Columns("报酬")
            Me.column内容 = MyBase.Columns("内容")
            Me.column冒声望条件 = MyBase.Columns("冒声望条件")
            Me.column商声望条件 = MyBase.Columns("商声望条件")
            Me.column战声望条件 = MyBase.Columns("战声望条件")
            Me.column坏名声条件 = MyBase.Columns("坏名声条件")
            Me.column声望上限 = MyBase.Columns("声望上限")
            Me.column国籍条件 = MyBase.Columns("国籍条件")
            Me.column职业条件 = MyBase.Columns("职业条件")
            Me.column前提任务条件 = MyBase.Columns("前提任务条件")
            Me.column前提发现物条件 = MyBase.Columns("前提发现物条件")
            Me.column必要入港条件 = MyBase.Columns("必要入港条件")
            Me.column选择概率 = MyBase.Columns("选择概率")
            Me.column年代条件 = MyBase.Columns("年代条件")
            Me.column完成地图条件 = MyBase.Columns("完成地图条件")
            Me._column获得经验值_声望 = MyBase.Columns("获得经验值/声望")
            Me.column是否发现物 = MyBase.Columns("是否发现物")
            Me.column发现物 = MyBase.Columns("发现物")
            Me.columndis繁体 = MyBase.Columns("dis繁体")
            Me.columndis日文 = MyBase.Columns("dis日文")
            Me.columndisEN = MyBase.Columns("disEN")
            Me.column发现物类别 = MyBase.Columns("发现物类别")
            Me._column发现物经验值_声望 = MyBase.Columns("发现物经验值/声望")
            Me.column发现物相关任务 = MyBase.Columns("发现物相关任务")
            Me.column获得道具 = MyBase.Columns("获得道具")
            Me.column下一个任务 = MyBase.Columns("下一个任务")
            Me.column年代称号 = MyBase.Columns("年代称号")
            Me.column任务步骤 = MyBase.Columns("任务步骤")
            Me.column传说触发条件 = MyBase.Columns("传说触发条件")
            Me.column学术限定 = MyBase.Columns("学术限定")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnNO = New Global.System.Data.DataColumn("NO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO)
            Me.column分类 = New Global.System.Data.DataColumn("分类", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column分类)
            Me.column任务名 = New Global.System.Data.DataColumn("任务名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column任务名)
            Me.column有效性 = New Global.System.Data.DataColumn("有效性", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column有效性)
            Me.column繁体 = New Global.System.Data.DataColumn("繁体", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column繁体)
            Me.column日文 = New Global.System.Data.DataColumn("日文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日文)
            Me.columnEN = New Global.System.Data.DataColumn("EN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEN)
            Me.column角色1 = New Global.System.Data.DataColumn("角色1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column角色1)
            Me.column角色2 = New Global.System.Data.DataColumn("角色2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column角色2)
            Me.column角色3 = New Global.System.Data.DataColumn("角色3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column角色3)
            Me.column角色4 = New Global.System.Data.DataColumn("角色4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column角色4)
            Me.column角色5 = New Global.System.Data.DataColumn("角色5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column角色5)
            Me.column类别 = New Global.System.Data.DataColumn("类别", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column类别)
            Me.column委托地点 = New Global.System.Data.DataColumn("委托地点", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column委托地点)
            Me.column委托人 = New Global.System.Data.DataColumn("委托人", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column委托人)
            Me.column难度 = New Global.System.Data.DataColumn("难度", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column难度)
            Me.column需要技能 = New Global.System.Data.DataColumn("需要技能", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column需要技能)
            Me.column文化圈 = New Global.System.Data.DataColumn("文化圈", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column文化圈)
            Me.column期限 = New Global.System.Data.DataColumn("期限", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column期限)
            Me.column定金 = New Global.System.Data.DataColumn("定金", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column定金)
            Me.column报酬 = New Global.System.Data.DataColumn("报酬", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column报酬)
            Me.column内容 = New Global.System.Data.DataColumn("内容", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column内容)
            Me.column冒声望条件 = New Global.System.Data.DataColumn("冒声望条件", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column冒声望条件)
            Me.column商声望条件 = New Global.System.Data.DataColumn("商声望条件", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商声望条件)
            Me.column战声望条件 = New Global.System.Data.DataColumn("战声望条件", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column战声望条件)
            Me.column坏名声条件 = New Global.System.Data.DataColumn("坏名声条件", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column坏名声条件)
            Me.column声望上限 = New Global.System.Data.DataColumn("声望上限", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column声望上限)
            Me.column国籍条件 = New Global.System.Data.DataColumn("国籍条件", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column国籍条件)
            Me.column职业条件 = New Global.System.Data.DataColumn("职业条件", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column职业条件)
            Me.column前提任务条件 = New Global.System.Data.DataColumn("前提任务条件", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column前提任务条件)
            Me.column前提发现物条件 = New Global.System.Data.DataColumn("前提发现物条件", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column前提发现物条件)
            Me.column必要入港条件 = New Global.System.Data.DataColumn("必要入港条件", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column必要入港条件)
            Me.column选择概率 = New Global.System.Data.DataColumn("选择概率", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column选择概率)
            Me.column年代条件 = New Global.System.Data.DataColumn("年代条件", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column年代条件)
            Me.column完成地图条件 = New Global.System.Data.DataColumn("完成地图条件", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column完成地图条件)
            Me._column获得经验值_声望 = New Global.System.Data.DataColumn("获得经验值/声望", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column获得经验值_声望.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column获得经验值_声望")
            Me._column获得经验值_声望.ExtendedProperties.Add("Generator_UserColumnName", "获得经验值/声望")
            MyBase.Columns.Add(Me._column获得经验值_声望)
            Me.column是否发现物 = New Global.System.Data.DataColumn("是否发现物", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column是否发现物)
            Me.column发现物 = New Global.System.Data.DataColumn("发现物", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column发现物)
            Me.columndis繁体 = New Global.System.Data.DataColumn("dis繁体", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndis繁体)
            Me.columndis日文 = New Global.System.Data.DataColumn("dis日文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndis日文)
            Me.columndisEN = New Global.System.Data.DataColumn("disEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndisEN)
            Me.column发现物类别 = New Global.System.Data.DataColumn("发现物类别", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column发现物类别)
            Me._column发现物经验值_声望 = New Global.System.Data.DataColumn("发现物经验值/声望", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column发现物经验值_声望.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column发现物经验值_声望")
            Me._column发现物经验值_声望.ExtendedProperties.Add("Generator_UserColumnName", "发现物经验值/声望")
            MyBase.Columns.Add(Me._column发现物经验值_声望)
            Me.column发现物相关任务 = New Global.System.Data.DataColumn("发现物相关任务", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column发现物相关任务)
            Me.column获得道具 = New Global.System.Data.DataColumn("获得道具", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column获得道具)
            Me.column下一个任务 = New Global.System.Data.DataColumn("下一个任务", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column下一个任务)
            Me.column年代称号 = New Global.System.Data.DataColumn("年代称号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column年代称号)
            Me.column任务步骤 = New Global.System.Data.DataColumn("任务步骤", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column任务步骤)
            Me.column传说触发条件 = New Global.System.Data.DataColumn("传说触发条件", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column传说触发条件)
            Me.column学术限定 = New Global.System.Data.DataColumn("学术限定", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column学术限定)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.column分类.MaxLength = 255
            Me.column任务名.MaxLength = 255
            Me.column繁体.MaxLength = 255
            Me.column日文.MaxLength = 255
            Me.columnEN.MaxLength = 255
            Me.column类别.MaxLength = 255
            Me.column委托地点.MaxLength = 255
            Me.column委托人.MaxLength = 255
            Me.column需要技能.MaxLength = 255
            Me.column文化圈.MaxLength = 255
            Me.column期限.MaxLength = 255
            Me.column定金.MaxLength = 255
            Me.column报酬.MaxLength = 255
            Me.column内容.MaxLength = 255
            Me.column商声望条件.MaxLength = 255
            Me.column战声望条件.MaxLength = 255
            Me.column坏名声条件.MaxLength = 255
            Me.column声望上限.MaxLength = 255
            Me.column国籍条件.MaxLength = 255
            Me.column职业条件.MaxLength = 255
            Me.column前提任务条件.MaxLength = 255
            Me.column前提发现物条件.MaxLength = 255
            Me.column必要入港条件.MaxLength = 255
            Me.column选择概率.MaxLength = 255
            Me.column年代条件.MaxLength = 255
            Me.column完成地图条件.MaxLength = 255
            Me._column获得经验值_声望.MaxLength = 255
            Me.column是否发现物.MaxLength = 255
            Me.column发现物.MaxLength = 255
            Me.columndis繁体.MaxLength = 255
            Me.columndis日文.MaxLength = 255
            Me.columndisEN.MaxLength = 255
            Me.column发现物类别.MaxLength = 255
            Me._column发现物经验值_声望.MaxLength = 255
            Me.column发现物相关任务.MaxLength = 255
            Me.column获得道具.MaxLength = 255
            Me.column下一个任务.MaxLength = 255
            Me.column年代称号.MaxLength = 255
            Me.column任务步骤.MaxLength = 255
            Me.column传说触发条件.MaxLength = 255
            Me.column学术限定.MaxLength = 255
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event questRowChanging As questRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event questRowChanged As questRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event questRowDeleting As questRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event questRowDeleted As questRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewquestRow() As questRow
            Return CType(Me.NewRow,questRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New questRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(questRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.questRowChangedEvent) Is Nothing) Then
                RaiseEvent questRowChanged(Me, New questRowChangeEvent(CType(e.Row,questRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.questRowChangingEvent) Is Nothing) Then
                RaiseEvent questRowChanging(Me, New questRowChangeEvent(CType(e.Row,questRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.questRowDeletedEvent) Is Nothing) Then
                RaiseEvent questRowDeleted(Me, New questRowChangeEvent(CType(e.Row,questRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.questRowDeletingEvent) Is Nothing) Then
                RaiseEvent questRowDeleting(Me, New questRowChangeEvent(CType(e.Row,questRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovequestRow(ByVal row As questRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As shipDataSet = New shipDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "questDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LegacyThemeDataTable
        Inherits Global.System.Data.TypedTableBase(Of LegacyThemeRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private column中文 As Global.System.Data.DataColumn
        
        Private column繁体 As Global.System.Data.DataColumn
        
        Private column日文 As Global.System.Data.DataColumn
        
        Private columnEN As Global.System.Data.DataColumn
        
        Private column解锁任务 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LegacyTheme"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.column中文 = MyBase.Columns("中文")
            Me.column繁体 = MyBase.Columns("繁体")
            Me.column日文 = MyBase.Columns("日文")
            Me.columnEN = MyBase.Columns("EN")
            Me.column解锁任务 = MyBase.Columns("解锁任务")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column中文 = New Global.System.Data.DataColumn("中文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column中文)
            Me.column繁体 = New Global.System.Data.DataColumn("繁体", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column繁体)
            Me.column日文 = New Global.System.Data.DataColumn("日文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日文)
            Me.columnEN = New Global.System.Data.DataColumn("EN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEN)
            Me.column解锁任务 = New Global.System.Data.DataColumn("解锁任务", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column解锁任务)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property 中文Column() As Global.System.Data.DataColumn
            Get
                Return Me.column中文
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property 繁体Column() As Global.System.Data.DataColumn
            Get
                Return Me.column繁体
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property 日文Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日文
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property 解锁任务Column() As Global.System.Data.DataColumn
            Get
                Return Me.column解锁任务
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LegacyThemeRow
            Get
                Return CType(Me.Rows(index),LegacyThemeRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event LegacyThemeRowChanging As LegacyThemeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event LegacyThemeRowChanged As LegacyThemeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event LegacyThemeRowDeleting As LegacyThemeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event LegacyThemeRowDeleted As LegacyThemeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddLegacyThemeRow(ByVal row As LegacyThemeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddLegacyThemeRow(ByVal ID As Double, ByVal 中文 As String, ByVal 繁体 As String, ByVal 日文 As String, ByVal EN As String, ByVal 解锁任务 As String) As LegacyThemeRow
            Dim rowLegacyThemeRow As LegacyThemeRow = CType(Me.NewRow,LegacyThemeRow)
            Dim columnValuesArray() As Object = New Object() {ID, 中文, 繁体, 日文, EN, 解锁任务}
            rowLegacyThemeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLegacyThemeRow)
            Return rowLegacyThemeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByID(ByVal ID As Double) As LegacyThemeRow
            Return CType(Me.Rows.Find(New Object() {ID}),LegacyThemeRow)
        End Function
        
    End Class
    
End Class
