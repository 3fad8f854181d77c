Option Strict Off
Option Explicit On

Partial Public Class shipDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class shipDataTable
        Inherits Global.System.Data.TypedTableBase(Of shipRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnNO As Global.System.Data.DataColumn
        
        Private column中文 As Global.System.Data.DataColumn
        
        Private column繁体 As Global.System.Data.DataColumn
        
        Private column日文 As Global.System.Data.DataColumn
        
        Private column有效性 As Global.System.Data.DataColumn
        
        Private column冒 As Global.System.Data.DataColumn
        
        Private column商 As Global.System.Data.DataColumn
        
        Private column战 As Global.System.Data.DataColumn
        
        Private column船型 As Global.System.Data.DataColumn
        
        Private column动力 As Global.System.Data.DataColumn
        
        Private column大小 As Global.System.Data.DataColumn
        
        Private column类型 As Global.System.Data.DataColumn
        
        Private column初始材质 As Global.System.Data.DataColumn
        
        Private column耐 As Global.System.Data.DataColumn
        
        Private column纵 As Global.System.Data.DataColumn
        
        Private column横 As Global.System.Data.DataColumn
        
        Private column划 As Global.System.Data.DataColumn
        
        Private column转 As Global.System.Data.DataColumn
        
        Private column抗 As Global.System.Data.DataColumn
        
        Private column甲 As Global.System.Data.DataColumn
        
        Private column必要船员 As Global.System.Data.DataColumn
        
        Private column初始船员 As Global.System.Data.DataColumn
        
        Private column初始炮仓 As Global.System.Data.DataColumn
        
        Private column初始仓库 As Global.System.Data.DataColumn
        
        Private column辅助帆 As Global.System.Data.DataColumn
        
        Private column船身炮 As Global.System.Data.DataColumn
        
        Private column船首炮 As Global.System.Data.DataColumn
        
        Private column船尾炮 As Global.System.Data.DataColumn
        
        Private column强化上限 As Global.System.Data.DataColumn
        
        Private column主纵 As Global.System.Data.DataColumn
        
        Private column副纵 As Global.System.Data.DataColumn
        
        Private column主横 As Global.System.Data.DataColumn
        
        Private column副横 As Global.System.Data.DataColumn
        
        Private column抽奖NO As Global.System.Data.DataColumn
        
        Private column技能 As Global.System.Data.DataColumn
        
        Private columnpic As Global.System.Data.DataColumn
        
        Private column造船技能 As Global.System.Data.DataColumn
        
        Private column造船天数 As Global.System.Data.DataColumn
        
        Private column标准价格 As Global.System.Data.DataColumn
        
        Private column文化圈 As Global.System.Data.DataColumn
        
        Private column发展度 As Global.System.Data.DataColumn
        
        Private column说明 As Global.System.Data.DataColumn
        
        Private column总仓 As Global.System.Data.DataColumn
        
        Private column缩写 As Global.System.Data.DataColumn
        
        Private columnEN As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ship"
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
        Public ReadOnly Property 副横Column() As Global.System.Data.DataColumn
            Get
                Return Me.column副横
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property 抽奖NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column抽奖NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property 技能Column() As Global.System.Data.DataColumn
            Get
                Return Me.column技能
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property picColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property 造船技能Column() As Global.System.Data.DataColumn
            Get
                Return Me.column造船技能
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property 造船天数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column造船天数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property 标准价格Column() As Global.System.Data.DataColumn
            Get
                Return Me.column标准价格
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property 文化圈Column() As Global.System.Data.DataColumn
            Get
                Return Me.column文化圈
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property 发展度Column() As Global.System.Data.DataColumn
            Get
                Return Me.column发展度
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property 说明Column() As Global.System.Data.DataColumn
            Get
                Return Me.column说明
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property 总仓Column() As Global.System.Data.DataColumn
            Get
                Return Me.column总仓
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property 缩写Column() As Global.System.Data.DataColumn
            Get
                Return Me.column缩写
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As shipRow
            Get
                Return CType(Me.Rows(index),shipRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event shipRowChanging As shipRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event shipRowChanged As shipRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event shipRowDeleting As shipRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event shipRowDeleted As shipRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddshipRow(ByVal row As shipRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddshipRow(ByVal ID As Integer, ByVal NO As Double, ByVal 中文 As String, ByVal 繁体 As String, ByVal 日文 As String, ByVal 有效性 As Boolean, ByVal 冒 As Integer, ByVal 商 As Integer, ByVal 战 As Integer, ByVal 船型 As Integer, ByVal 动力 As Integer, ByVal 大小 As Integer, ByVal 类型 As Integer, ByVal 初始材质 As Integer, ByVal 耐 As Integer, ByVal 纵 As Integer, ByVal 横 As Integer, ByVal 划 As Integer, ByVal 转 As Integer, ByVal 抗 As Integer, ByVal 甲 As Integer, ByVal 必要船员 As Double, ByVal 初始船员 As Integer, ByVal 初始炮仓 As Integer, ByVal 初始仓库 As Integer, ByVal 辅助帆 As Integer, ByVal 船身炮 As Integer, ByVal 船首炮 As Integer, ByVal 船尾炮 As Integer, ByVal 强化上限 As Integer, ByVal 主纵 As Integer, ByVal 副纵 As Integer, ByVal 主横 As Integer, ByVal 副横 As Integer, ByVal 抽奖NO As Integer, ByVal 技能 As String, ByVal pic As String, ByVal 造船技能 As Integer, ByVal 造船天数 As Integer, ByVal 标准价格 As Integer, ByVal 文化圈 As String, ByVal 发展度 As Integer, ByVal 说明 As String, ByVal 总仓 As Integer, ByVal 缩写 As String, ByVal EN As String) As shipRow
            Dim rowshipRow As shipRow = CType(Me.NewRow,shipRow)
            Dim columnValuesArray() As Object = New Object() {ID, NO, 中文, 繁体, 日文, 有效性, 冒, 商, 战, 船型, 动力, 大小, 类型, 初始材质, 耐, 纵, 横, 划, 转, 抗, 甲, 必要船员, 初始船员, 初始炮仓, 初始仓库, 辅助帆, 船身炮, 船首炮, 船尾炮, 强化上限, 主纵, 副纵, 主横, 副横, 抽奖NO, 技能, pic, 造船技能, 造船天数, 标准价格, 文化圈, 发展度, 说明, 总仓, 缩写, EN}
            rowshipRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowshipRow)
            Return rowshipRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As shipRow
            Return CType(Me.Rows.Find(New Object() {ID}),shipRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As shipDataTable = CType(MyBase.Clone,shipDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New shipDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnNO = MyBase.Columns("NO")
            Me.column中文 = MyBase.Columns("中文")
            Me.column繁体 = MyBase.Columns("繁体")
            Me.column日文 = MyBase.Columns("日文")
            Me.column有效性 = MyBase.Columns("有效性")
            Me.column冒 = MyBase.Columns("冒")
            Me.column商 = MyBase.Columns("商")
            Me.column战 = MyBase.Columns("战")
            Me.column船型 = MyBase.Columns("船型")
            Me.column动力 = MyBase.Columns("动力")
            Me.column大小 = MyBase.Columns("大小")
            Me.column类型 = MyBase.Columns("类型")
            Me.column初始材质 = MyBase.Columns("初始材质")
            Me.column耐 = MyBase.Columns("耐")
            Me.column纵 = MyBase.Columns("纵")
            Me.column横 = MyBase.Columns("横")
            Me.column划 = MyBase.Columns("划")
            Me.column转 = MyBase.Columns("转")
            Me.column抗 = MyBase.Columns("抗")
            Me.column甲 = MyBase.Columns("甲")
            Me.column必要船员 = MyBase.Columns("必要船员")
            Me.column初始船员 = MyBase.Columns("初始船员")
            Me.column初始炮仓 = MyBase.Columns("初始炮仓")
            Me.column初始仓库 = MyBase.Columns("初始仓库")
            Me.column辅助帆 = MyBase.Columns("辅助帆")
            Me.column船身炮 = MyBase.Columns("船身炮")
            Me.column船首炮 = MyBase.Columns("船首炮")
            Me.column船尾炮 = MyBase.Columns("船尾炮")
            Me.column强化上限 = MyBase.Columns("强化上限")
            Me.column主纵 = MyBase.Columns("主纵")
            Me.column副纵 = MyBase.Columns("副纵")
            Me.column主横 = MyBase.Columns("主横")
            Me.column副横 = MyBase.Columns("副横")
            Me.column抽奖NO = MyBase.Columns("抽奖NO")
            Me.column技能 = MyBase.Columns("技能")
            Me.columnpic = MyBase.Columns("pic")
            Me.column造船技能 = MyBase.Columns("造船技能")
            Me.column造船天数 = MyBase.Columns("造船天数")
            Me.column标准价格 = MyBase.Columns("标准价格")
            Me.column文化圈 = MyBase.Columns("文化圈")
            Me.column发展度 = MyBase.Columns("发展度")
            Me.column说明 = MyBase.Columns("说明")
            Me.column总仓 = MyBase.Columns("总仓")
            Me.column缩写 = MyBase.Columns("缩写")
            Me.columnEN = MyBase.Columns("EN")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnNO = New Global.System.Data.DataColumn("NO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO)
            Me.column中文 = New Global.System.Data.DataColumn("中文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column中文)
            Me.column繁体 = New Global.System.Data.DataColumn("繁体", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column繁体)
            Me.column日文 = New Global.System.Data.DataColumn("日文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日文)
            Me.column有效性 = New Global.System.Data.DataColumn("有效性", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column有效性)
            Me.column冒 = New Global.System.Data.DataColumn("冒", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column冒)
            Me.column商 = New Global.System.Data.DataColumn("商", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商)
            Me.column战 = New Global.System.Data.DataColumn("战", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column战)
            Me.column船型 = New Global.System.Data.DataColumn("船型", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column船型)
            Me.column动力 = New Global.System.Data.DataColumn("动力", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column动力)
            Me.column大小 = New Global.System.Data.DataColumn("大小", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column大小)
            Me.column类型 = New Global.System.Data.DataColumn("类型", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column类型)
            Me.column初始材质 = New Global.System.Data.DataColumn("初始材质", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column初始材质)
            Me.column耐 = New Global.System.Data.DataColumn("耐", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column耐)
            Me.column纵 = New Global.System.Data.DataColumn("纵", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column纵)
            Me.column横 = New Global.System.Data.DataColumn("横", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column横)
            Me.column划 = New Global.System.Data.DataColumn("划", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column划)
            Me.column转 = New Global.System.Data.DataColumn("转", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column转)
            Me.column抗 = New Global.System.Data.DataColumn("抗", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column抗)
            Me.column甲 = New Global.System.Data.DataColumn("甲", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column甲)
            Me.column必要船员 = New Global.System.Data.DataColumn("必要船员", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column必要船员)
            Me.column初始船员 = New Global.System.Data.DataColumn("初始船员", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column初始船员)
            Me.column初始炮仓 = New Global.System.Data.DataColumn("初始炮仓", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column初始炮仓)
            Me.column初始仓库 = New Global.System.Data.DataColumn("初始仓库", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column初始仓库)
            Me.column辅助帆 = New Global.System.Data.DataColumn("辅助帆", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column辅助帆)
            Me.column船身炮 = New Global.System.Data.DataColumn("船身炮", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column船身炮)
            Me.column船首炮 = New Global.System.Data.DataColumn("船首炮", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column船首炮)
            Me.column船尾炮 = New Global.System.Data.DataColumn("船尾炮", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column船尾炮)
            Me.column强化上限 = New Global.System.Data.DataColumn("强化上限", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column强化上限)
            Me.column主纵 = New Global.System.Data.DataColumn("主纵", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column主纵)
            Me.column副纵 = New Global.System.Data.DataColumn("副纵", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column副纵)
            Me.column主横 = New Global.System.Data.DataColumn("主横", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column主横)
            Me.column副横 = New Global.System.Data.DataColumn("副横", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column副横)
            Me.column抽奖NO = New Global.System.Data.DataColumn("抽奖NO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column抽奖NO)
            Me.column技能 = New Global.System.Data.DataColumn("技能", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column技能)
            Me.columnpic = New Global.System.Data.DataColumn("pic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpic)
            Me.column造船技能 = New Global.System.Data.DataColumn("造船技能", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column造船技能)
            Me.column造船天数 = New Global.System.Data.DataColumn("造船天数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column造船天数)
            Me.column标准价格 = New Global.System.Data.DataColumn("标准价格", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column标准价格)
            Me.column文化圈 = New Global.System.Data.DataColumn("文化圈", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column文化圈)
            Me.column发展度 = New Global.System.Data.DataColumn("发展度", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column发展度)
            Me.column说明 = New Global.System.Data.DataColumn("说明", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column说明)
            Me.column总仓 = New Global.System.Data.DataColumn("总仓", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column总仓)
            Me.column缩写 = New Global.System.Data.DataColumn("缩写", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column缩写)
            Me.columnEN = New Global.System.Data.DataColumn("EN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEN)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.column中文.MaxLength = 50
            Me.column繁体.MaxLength = 50
            Me.column日文.MaxLength = 50
            Me.column技能.MaxLength = 50
            Me.columnpic.MaxLength = 10
            Me.column文化圈.MaxLength = 255
            Me.column说明.MaxLength = 100
            Me.column缩写.MaxLength = 25
            Me.columnEN.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewshipRow() As shipRow
            Return CType(Me.NewRow,shipRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New shipRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(shipRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent shipRowChanged(Me, New shipRowChangeEvent(CType(e.Row,shipRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent shipRowChanging(Me, New shipRowChangeEvent(CType(e.Row,shipRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent shipRowDeleted(Me, New shipRowChangeEvent(CType(e.Row,shipRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent shipRowDeleting(Me, New shipRowChangeEvent(CType(e.Row,shipRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveshipRow(ByVal row As shipRow)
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
            attribute2.FixedValue = "shipDataTable"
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
    
End Class
