Namespace shipDataSetTableAdapters
    
    Partial Public Class punishTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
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
            Return Me.Update(Original_ID, 转向, __25, __24, __23, __22, __21, __20, __19, __18, __17, __16, __15, __14, __13, __12, __11, __10, __9, __8, __7, __6, __5, __4, __3, __2, __1, _0, _1, _2, _3, _4, _5, _6, _7, _8, _9, _10, _11, _12, _13, _14, _15, _16, _17, _18, _19, _20, _21, _22, _23, _24, _25, Original_ID, Original_转向, _Original__25, _Original__24, _Original__23, _Original__22, _Original__21, _Original__20, _Original__19, _Original__18, _Original__17, _Original__16, _Original__15, _Original__14, _Original__13, _Original__12, _Original__11, _Original__10, _Original__9, _Original__8, _Original__7, _Original__6, _Original__5, _Original__4, _Original__3, _Original__2, _Original__1, Original_0, Original_1, Original_2, Original_3, Original_4, Original_5, Original_6, Original_7, Original_8, Original_9, Original_10, Original_11, Original_12, Original_13, Original_14, Original_15, Original_16, Original_17, Original_18, Original_19, Original_20, Original_21, Original_22, Original_23, Original_24, Original_25)
        End Function
    End Class
    
End Namespace
