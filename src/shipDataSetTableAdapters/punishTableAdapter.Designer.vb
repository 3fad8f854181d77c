Option Strict Off
Option Explicit On

Namespace shipDataSetTableAdapters
    
    Partial Public Class punishTableAdapter
        Inherits Global.System.ComponentModel.Component
        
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
