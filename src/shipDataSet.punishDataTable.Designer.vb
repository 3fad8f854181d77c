Option Strict Off
Option Explicit On

Partial Public Class shipDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class punishDataTable
        Inherits Global.System.Data.TypedTableBase(Of punishRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private column转向 As Global.System.Data.DataColumn
        
        Private _column_25 As Global.System.Data.DataColumn
        
        Private _column_24 As Global.System.Data.DataColumn
        
        Private _column_23 As Global.System.Data.DataColumn
        
        Private _column_22 As Global.System.Data.DataColumn
        
        Private _column_21 As Global.System.Data.DataColumn
        
        Private _column_20 As Global.System.Data.DataColumn
        
        Private _column_19 As Global.System.Data.DataColumn
        
        Private _column_18 As Global.System.Data.DataColumn
        
        Private _column_17 As Global.System.Data.DataColumn
        
        Private _column_16 As Global.System.Data.DataColumn
        
        Private _column_15 As Global.System.Data.DataColumn
        
        Private _column_14 As Global.System.Data.DataColumn
        
        Private _column_13 As Global.System.Data.DataColumn
        
        Private _column_12 As Global.System.Data.DataColumn
        
        Private _column_11 As Global.System.Data.DataColumn
        
        Private _column_10 As Global.System.Data.DataColumn
        
        Private _column_9 As Global.System.Data.DataColumn
        
        Private _column_8 As Global.System.Data.DataColumn
        
        Private _column_7 As Global.System.Data.DataColumn
        
        Private _column_6 As Global.System.Data.DataColumn
        
        Private _column_5 As Global.System.Data.DataColumn
        
        Private _column_4 As Global.System.Data.DataColumn
        
        Private _column_3 As Global.System.Data.DataColumn
        
        Private _column_2 As Global.System.Data.DataColumn
        
        Private _column_1 As Global.System.Data.DataColumn
        
        Private column0 As Global.System.Data.DataColumn
        
        Private column1 As Global.System.Data.DataColumn
        
        Private column2 As Global.System.Data.DataColumn
        
        Private column3 As Global.System.Data.DataColumn
        
        Private column4 As Global.System.Data.DataColumn
        
        Private column5 As Global.System.Data.DataColumn
        
        Private column6 As Global.System.Data.DataColumn
        
        Private column7 As Global.System.Data.DataColumn
        
        Private column8 As Global.System.Data.DataColumn
        
        Private column9 As Global.System.Data.DataColumn
        
        Private column10 As Global.System.Data.DataColumn
        
        Private column11 As Global.System.Data.DataColumn
        
        Private column12 As Global.System.Data.DataColumn
        
        Private column13 As Global.System.Data.DataColumn
        
        Private column14 As Global.System.Data.DataColumn
        
        Private column15 As Global.System.Data.DataColumn
        
        Private column16 As Global.System.Data.DataColumn
        
        Private column17 As Global.System.Data.DataColumn
        
        Private column18 As Global.System.Data.DataColumn
        
        Private column19 As Global.System.Data.DataColumn
        
        Private column20 As Global.System.Data.DataColumn
        
        Private column21 As Global.System.Data.DataColumn
        
        Private column22 As Global.System.Data.DataColumn
        
        Private column23 As Global.System.Data.DataColumn
        
        Private column24 As Global.System.Data.DataColumn
        
        Private column25 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "punish"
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event punishRowChanging As punishRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event punishRowChanged As punishRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event punishRowDeleting As punishRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event punishRowDeleted As punishRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddpunishRow(ByVal row As punishRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddpunishRow(ByVal ID As Short, ByVal 转向 As Short, ByVal __25 As Short, ByVal __24 As Short, ByVal __23 As Short, ByVal __22 As Short, ByVal __21 As Short, ByVal __20 As Short, ByVal __19 As Short, ByVal __18 As Short, ByVal __17 As Short, ByVal __16 As Short, ByVal __15 As Short, ByVal __14 As Short, ByVal __13 As Short, ByVal __12 As Short, ByVal __11 As Short, ByVal __10 As Short, ByVal __9 As Short, ByVal __8 As Short, ByVal __7 As Short, ByVal __6 As Short, ByVal __5 As Short, ByVal __4 As Short, ByVal __3 As Short, ByVal __2 As Short, ByVal __1 As Short, ByVal _0 As Short, ByVal _1 As Short, ByVal _2 As Short, ByVal _3 As Short, ByVal _4 As Short, ByVal _5 As Short, ByVal _6 As Short, ByVal _7 As Short, ByVal _8 As Short, ByVal _9 As Short, ByVal _10 As Short, ByVal _11 As Short, ByVal _12 As Short, ByVal _13 As Short, ByVal _14 As Short, ByVal _15 As Short, ByVal _16 As Short, ByVal _17 As Short, ByVal _18 As Short, ByVal _19 As Short, ByVal _20 As Short, ByVal _21 As Short, ByVal _22 As Short, ByVal _23 As Short, ByVal _24 As Short, ByVal _25 As Short) As punishRow
            Dim rowpunishRow As punishRow = CType(Me.NewRow,punishRow)
            Dim columnValuesArray() As Object = New Object() {ID, 转向, __25, __24, __23, __22, __21, __20, __19, __18, __17, __16, __15, __14, __13, __12, __11, __10, __9, __8, __7, __6, __5, __4, __3, __2, __1, _0, _1, _2, _3, _4, _5, _6, _7, _8, _9, _10, _11, _12, _13, _14, _15, _16, _17, _18, _19, _20, _21, _22, _23, _24, _25}
            rowpunishRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpunishRow)
            Return rowpunishRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByID(ByVal ID As Short) As punishRow
            Return CType(Me.Rows.Find(New Object() {ID}),punishRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As punishDataTable = CType(MyBase.Clone,punishDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New punishDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.column转向 = MyBase.Columns("转向")
            Me._column_25 = MyBase.Columns("-25")
            Me._column_24 = MyBase.Columns("-24")
            Me._column_23 = MyBase.Columns("-23")
            Me._column_22 = MyBase.Columns("-22")
            Me._column_21 = MyBase.Columns("-21")
            Me._column_20 = MyBase.Columns("-20")
            Me._column_19 = MyBase.Columns("-19")
            Me._column_18 = MyBase.Columns("-18")
            Me._column_17 = MyBase.Columns("-17")
            Me._column_16 = MyBase.Columns("-16")
            Me._column_15 = MyBase.Columns("-15")
            Me._column_14 = MyBase.Columns("-14")
            Me._column_13 = MyBase.Columns("-13")
            Me._column_12 = MyBase.Columns("-12")
            Me._column_11 = MyBase.Columns("-11")
            Me._column_10 = MyBase.Columns("-10")
            Me._column_9 = MyBase.Columns("-9")
            Me._column_8 = MyBase.Columns("-8")
            Me._column_7 = MyBase.Columns("-7")
            Me._column_6 = MyBase.Columns("-6")
            Me._column_5 = MyBase.Columns("-5")
            Me._column_4 = MyBase.Columns("-4")
            Me._column_3 = MyBase.Columns("-3")
            Me._column_2 = MyBase.Columns("-2")
            Me._column_1 = MyBase.Columns("-1")
            Me.column0 = MyBase.Columns("0")
            Me.column1 = MyBase.Columns("1")
            Me.column2 = MyBase.Columns("2")
            Me.column3 = MyBase.Columns("3")
            Me.column4 = MyBase.Columns("4")
            Me.column5 = MyBase.Columns("5")
            Me.column6 = MyBase.Columns("6")
            Me.column7 = MyBase.Columns("7")
            Me.column8 = MyBase.Columns("8")
            Me.column9 = MyBase.Columns("9")
            Me.column10 = MyBase.Columns("10")
            Me.column11 = MyBase.Columns("11")
            Me.column12 = MyBase.Columns("12")
            Me.column13 = MyBase.Columns("13")
            Me.column14 = MyBase.Columns("14")
            Me.column15 = MyBase.Columns("15")
            Me.column16 = MyBase.Columns("16")
            Me.column17 = MyBase.Columns("17")
            Me.column18 = MyBase.Columns("18")
            Me.column19 = MyBase.Columns("19")
            Me.column20 = MyBase.Columns("20")
            Me.column21 = MyBase.Columns("21")
            Me.column22 = MyBase.Columns("22")
            Me.column23 = MyBase.Columns("23")
            Me.column24 = MyBase.Columns("24")
            Me.column25 = MyBase.Columns("25")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column转向 = New Global.System.Data.DataColumn("转向", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column转向)
            Me._column_25 = New Global.System.Data.DataColumn("-25", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me._column_25.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column_25")
            Me._column_25.ExtendedProperties.Add("Generator_UserColumnName", "-25")
            MyBase.Columns.Add(Me._column_25)
            Me._column_24 = New Global.System.Data.DataColumn("-24", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me._column_24.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column_24")
            Me._column_24.ExtendedProperties.Add("Generator_UserColumnName", "-24")
            MyBase.Columns.Add(Me._column_24)
            Me._column_23 = New Global.System.Data.DataColumn("-23", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me._column_23.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column_23")
            Me._column_23.ExtendedProperties.Add("Generator_UserColumnName", "-23")
            MyBase.Columns.Add(Me._column_23)
            Me._column_22 = New Global.System.Data.DataColumn("-22", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me._column_22.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column_22")
            Me._column_22.ExtendedProperties.Add("Generator_UserColumnName", "-22")
            MyBase.Columns.Add(Me._column_22)
            Me._column_21 = New Global.System.Data.DataColumn("-21", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me._column_21.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column_21")
            Me._column_21.ExtendedProperties.Add("Generator_UserColumnName", "-21")
            MyBase.Columns.Add(Me._column_21)
            Me._column_20 = New Global.System.Data.DataColumn("-20", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me._column_20.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column_20")
            Me._column_20.ExtendedProperties.Add("Generator_UserColumnName", "-20")
            MyBase.Columns.Add(Me._column_20)
            Me._column_19 = New Global.System.Data.DataColumn("-19", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me._column_19.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column_19")
            Me._column_19.ExtendedProperties.Add("Generator_UserColumnName", "-19")
            MyBase.Columns.Add(Me._column_19)
            Me._column_18 = New Global.System.Data.DataColumn("-18", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me._column_18.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column_18")
            Me._column_18.ExtendedProperties.Add("Generator_UserColumnName", "-18")
            MyBase.Columns.Add(Me._column_18)
            Me._column_17 = New Global.System.Data.DataColumn("-17", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me._column_17.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column_17")
            Me._column_17.ExtendedProperties.Add("Generator_UserColumnName", "-17")
            MyBase.Columns.Add(Me._column_17)
            Me._column_16 = New Global.System.Data.DataColumn("-16", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me._column_16.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column_16")
            Me._column_16.ExtendedProperties.Add("Generator_UserColumnName", "-16")
            MyBase.Columns.Add(Me._column_16)
            Me._column_15 = New Global.System.Data.DataColumn("-15", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me._column_15.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column_15")
            Me._column_15.ExtendedProperties.Add("Generator_UserColumnName", "-15")
            MyBase.Columns.Add(Me._column_15)
            Me._column_14 = New Global.System.Data.DataColumn("-14", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me._column_14.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column_14")
            Me._column_14.ExtendedProperties.Add("Generator_UserColumnName", "-14")
            MyBase.Columns.Add(Me._column_14)
            Me._column_13 = New Global.System.Data.DataColumn("-13", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me._column_13.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column_13")
            Me._column_13.ExtendedProperties.Add("Generator_UserColumnName", "-13")
            MyBase.Columns.Add(Me._column_13)
            Me._column_12 = New Global.System.Data.DataColumn("-12", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me._column_12.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column_12")
            Me._column_12.ExtendedProperties.Add("Generator_UserColumnName", "-12")
            MyBase.Columns.Add(Me._column_12)
            Me._column_11 = New Global.System.Data.DataColumn("-11", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me._column_11.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column_11")
            Me._column_11.ExtendedProperties.Add("Generator_UserColumnName", "-11")
            MyBase.Columns.Add(Me._column_11)
            Me._column_10 = New Global.System.Data.DataColumn("-10", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me._column_10.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column_10")
            Me._column_10.ExtendedProperties.Add("Generator_UserColumnName", "-10")
            MyBase.Columns.Add(Me._column_10)
            Me._column_9 = New Global.System.Data.DataColumn("-9", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me._column_9.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column_9")
            Me._column_9.ExtendedProperties.Add("Generator_UserColumnName", "-9")
            MyBase.Columns.Add(Me._column_9)
            Me._column_8 = New Global.System.Data.DataColumn("-8", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me._column_8.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column_8")
            Me._column_8.ExtendedProperties.Add("Generator_UserColumnName", "-8")
            MyBase.Columns.Add(Me._column_8)
            Me._column_7 = New Global.System.Data.DataColumn("-7", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me._column_7.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column_7")
            Me._column_7.ExtendedProperties.Add("Generator_UserColumnName", "-7")
            MyBase.Columns.Add(Me._column_7)
            Me._column_6 = New Global.System.Data.DataColumn("-6", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me._column_6.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column_6")
            Me._column_6.ExtendedProperties.Add("Generator_UserColumnName", "-6")
            MyBase.Columns.Add(Me._column_6)
            Me._column_5 = New Global.System.Data.DataColumn("-5", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me._column_5.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column_5")
            Me._column_5.ExtendedProperties.Add("Generator_UserColumnName", "-5")
            MyBase.Columns.Add(Me._column_5)
            Me._column_4 = New Global.System.Data.DataColumn("-4", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me._column_4.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column_4")
            Me._column_4.ExtendedProperties.Add("Generator_UserColumnName", "-4")
            MyBase.Columns.Add(Me._column_4)
            Me._column_3 = New Global.System.Data.DataColumn("-3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me._column_3.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column_3")
            Me._column_3.ExtendedProperties.Add("Generator_UserColumnName", "-3")
            MyBase.Columns.Add(Me._column_3)
            Me._column_2 = New Global.System.Data.DataColumn("-2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me._column_2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column_2")
            Me._column_2.ExtendedProperties.Add("Generator_UserColumnName", "-2")
            MyBase.Columns.Add(Me._column_2)
            Me._column_1 = New Global.System.Data.DataColumn("-1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me._column_1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column_1")
            Me._column_1.ExtendedProperties.Add("Generator_UserColumnName", "-1")
            MyBase.Columns.Add(Me._column_1)
            Me.column0 = New Global.System.Data.DataColumn("0", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column0.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column0")
            Me.column0.ExtendedProperties.Add("Generator_UserColumnName", "0")
            MyBase.Columns.Add(Me.column0)
            Me.column1 = New Global.System.Data.DataColumn("1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column1")
            Me.column1.ExtendedProperties.Add("Generator_UserColumnName", "1")
            MyBase.Columns.Add(Me.column1)
            Me.column2 = New Global.System.Data.DataColumn("2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column2")
            Me.column2.ExtendedProperties.Add("Generator_UserColumnName", "2")
            MyBase.Columns.Add(Me.column2)
            Me.column3 = New Global.System.Data.DataColumn("3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column3.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column3")
            Me.column3.ExtendedProperties.Add("Generator_UserColumnName", "3")
            MyBase.Columns.Add(Me.column3)
            Me.column4 = New Global.System.Data.DataColumn("4", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column4.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column4")
            Me.column4.ExtendedProperties.Add("Generator_UserColumnName", "4")
            MyBase.Columns.Add(Me.column4)
            Me.column5 = New Global.System.Data.DataColumn("5", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column5.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column5")
            Me.column5.ExtendedProperties.Add("Generator_UserColumnName", "5")
            MyBase.Columns.Add(Me.column5)
            Me.column6 = New Global.System.Data.DataColumn("6", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column6.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column6")
            Me.column6.ExtendedProperties.Add("Generator_UserColumnName", "6")
            MyBase.Columns.Add(Me.column6)
            Me.column7 = New Global.System.Data.DataColumn("7", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column7.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column7")
            Me.column7.ExtendedProperties.Add("Generator_UserColumnName", "7")
            MyBase.Columns.Add(Me.column7)
            Me.column8 = New Global.System.Data.DataColumn("8", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column8.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column8")
            Me.column8.ExtendedProperties.Add("Generator_UserColumnName", "8")
            MyBase.Columns.Add(Me.column8)
            Me.column9 = New Global.System.Data.DataColumn("9", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column9.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column9")
            Me.column9.ExtendedProperties.Add("Generator_UserColumnName", "9")
            MyBase.Columns.Add(Me.column9)
            Me.column10 = New Global.System.Data.DataColumn("10", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column10.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column10")
            Me.column10.ExtendedProperties.Add("Generator_UserColumnName", "10")
            MyBase.Columns.Add(Me.column10)
            Me.column11 = New Global.System.Data.DataColumn("11", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column11.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column11")
            Me.column11.ExtendedProperties.Add("Generator_UserColumnName", "11")
            MyBase.Columns.Add(Me.column11)
            Me.column12 = New Global.System.Data.DataColumn("12", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column12.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column12")
            Me.column12.ExtendedProperties.Add("Generator_UserColumnName", "12")
            MyBase.Columns.Add(Me.column12)
            Me.column13 = New Global.System.Data.DataColumn("13", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column13.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column13")
            Me.column13.ExtendedProperties.Add("Generator_UserColumnName", "13")
            MyBase.Columns.Add(Me.column13)
            Me.column14 = New Global.System.Data.DataColumn("14", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column14.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column14")
            Me.column14.ExtendedProperties.Add("Generator_UserColumnName", "14")
            MyBase.Columns.Add(Me.column14)
            Me.column15 = New Global.System.Data.DataColumn("15", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column15.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column15")
            Me.column15.ExtendedProperties.Add("Generator_UserColumnName", "15")
            MyBase.Columns.Add(Me.column15)
            Me.column16 = New Global.System.Data.DataColumn("16", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column16.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column16")
            Me.column16.ExtendedProperties.Add("Generator_UserColumnName", "16")
            MyBase.Columns.Add(Me.column16)
            Me.column17 = New Global.System.Data.DataColumn("17", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column17.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column17")
            Me.column17.ExtendedProperties.Add("Generator_UserColumnName", "17")
            MyBase.Columns.Add(Me.column17)
            Me.column18 = New Global.System.Data.DataColumn("18", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column18.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column18")
            Me.column18.ExtendedProperties.Add("Generator_UserColumnName", "18")
            MyBase.Columns.Add(Me.column18)
            Me.column19 = New Global.System.Data.DataColumn("19", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column19.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column19")
            Me.column19.ExtendedProperties.Add("Generator_UserColumnName", "19")
            MyBase.Columns.Add(Me.column19)
            Me.column20 = New Global.System.Data.DataColumn("20", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column20.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column20")
            Me.column20.ExtendedProperties.Add("Generator_UserColumnName", "20")
            MyBase.Columns.Add(Me.column20)
            Me.column21 = New Global.System.Data.DataColumn("21", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column21.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column21")
            Me.column21.ExtendedProperties.Add("Generator_UserColumnName", "21")
            MyBase.Columns.Add(Me.column21)
            Me.column22 = New Global.System.Data.DataColumn("22", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column22.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column22")
            Me.column22.ExtendedProperties.Add("Generator_UserColumnName", "22")
            MyBase.Columns.Add(Me.column22)
            Me.column23 = New Global.System.Data.DataColumn("23", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column23.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column23")
            Me.column23.ExtendedProperties.Add("Generator_UserColumnName", "23")
            MyBase.Columns.Add(Me.column23)
            Me.column24 = New Global.System.Data.DataColumn("24", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column24.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column24")
            Me.column24.ExtendedProperties.Add("Generator_UserColumnName", "24")
            MyBase.Columns.Add(Me.column24)
            Me.column25 = New Global.System.Data.DataColumn("25", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.column25.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column25")
            Me.column25.ExtendedProperties.Add("Generator_UserColumnName", "25")
            MyBase.Columns.Add(Me.column25)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewpunishRow() As punishRow
            Return CType(Me.NewRow,punishRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New punishRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(punishRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.punishRowChangedEvent) Is Nothing) Then
                RaiseEvent punishRowChanged(Me, New punishRowChangeEvent(CType(e.Row,punishRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.punishRowChangingEvent) Is Nothing) Then
                RaiseEvent punishRowChanging(Me, New punishRowChangeEvent(CType(e.Row,punishRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.punishRowDeletedEvent) Is Nothing) Then
                RaiseEvent punishRowDeleted(Me, New punishRowChangeEvent(CType(e.Row,punishRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.punishRowDeletingEvent) Is Nothing) Then
                RaiseEvent punishRowDeleting(Me, New punishRowChangeEvent(CType(e.Row,punishRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
