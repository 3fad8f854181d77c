Namespace shipDataSetTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As shipDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (Me._albumTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._albumTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._albumSTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._albumSTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._albumS2TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._albumS2TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._armTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._armTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._assSkillTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._assSkillTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._backSailTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._backSailTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._bookTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._bookTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._booklistTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._booklistTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._bookSourceTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._bookSourceTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._cityTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cityTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._cityGoodsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cityGoodsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._cityNPCTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cityNPCTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._citytypeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._citytypeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._countryTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._countryTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._disTypeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._disTypeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._equipSourceTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._equipSourceTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._sailTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._sailTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._formulaTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._formulaTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._fsShipTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._fsShipTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._gdataTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._gdataTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._glimitTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._glimitTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._glistTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._glistTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._goodsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._goodsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._goodsTypeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._goodsTypeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._hullTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._hullTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._itemsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._itemsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._itemShopTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._itemShopTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._itemTypeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._itemTypeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._landTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._landTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._nCshipTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._nCshipTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._nT_buildTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._nT_buildTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._nT_goodTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._nT_goodTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._origSkillTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._origSkillTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._proLimitTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._proLimitTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._proListTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._proListTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._punishTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._punishTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._regionTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._regionTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._seaAreaTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._seaAreaTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._workTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._workTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._shipTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._shipTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._shipSkillTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._shipSkillTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._shipTypeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._shipTypeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._skillTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._skillTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._partFormulaTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._partFormulaTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._proLimit2TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._proLimit2TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._uperTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._uperTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._partTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._partTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._m_astronomyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._m_astronomyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._m_fishingTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._m_fishingTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._m_researchTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._m_researchTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._m_salvageTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._m_salvageTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._m_weatherTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._m_weatherTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._colorTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._colorTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._mapTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._mapTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._petTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._petTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._crewEquipTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._crewEquipTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._crewTypeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._crewTypeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._starSurveyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._starSurveyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._discoveryTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._discoveryTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._panelingTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._panelingTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._starTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._starTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._transTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._transTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._equipTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._equipTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._questTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._questTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._legacyThemeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._legacyThemeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._legacyPiecesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._legacyPiecesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._legacyDetailTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._legacyDetailTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._alchemyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._alchemyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("由 TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager 不包含任何连接信息。请将每个 TableAdapterManager TableAdapter 属性设置为有效的 TableAdapter 实例。")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("事务无法开始。当前的数据连接不支持事务或当前状态不允许事务开始。")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Prepare for update -----------
                '
                If (Not (Me._albumTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._albumTableAdapter, Me._albumTableAdapter.Connection)
                    Me._albumTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._albumTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._albumTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._albumTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._albumTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._albumSTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._albumSTableAdapter, Me._albumSTableAdapter.Connection)
                    Me._albumSTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._albumSTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._albumSTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._albumSTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._albumSTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._albumS2TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._albumS2TableAdapter, Me._albumS2TableAdapter.Connection)
                    Me._albumS2TableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._albumS2TableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._albumS2TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._albumS2TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._albumS2TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._armTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._armTableAdapter, Me._armTableAdapter.Connection)
                    Me._armTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._armTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._armTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._armTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._armTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._assSkillTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._assSkillTableAdapter, Me._assSkillTableAdapter.Connection)
                    Me._assSkillTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._assSkillTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._assSkillTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._assSkillTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._assSkillTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._backSailTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._backSailTableAdapter, Me._backSailTableAdapter.Connection)
                    Me._backSailTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._backSailTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._backSailTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._backSailTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._backSailTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._bookTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._bookTableAdapter, Me._bookTableAdapter.Connection)
                    Me._bookTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._bookTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._bookTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._bookTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._bookTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._booklistTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._booklistTableAdapter, Me._booklistTableAdapter.Connection)
                    Me._booklistTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._booklistTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._booklistTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._booklistTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._booklistTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._bookSourceTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._bookSourceTableAdapter, Me._bookSourceTableAdapter.Connection)
                    Me._bookSourceTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._bookSourceTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._bookSourceTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._bookSourceTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._bookSourceTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._cityTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cityTableAdapter, Me._cityTableAdapter.Connection)
                    Me._cityTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._cityTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._cityTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cityTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cityTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._cityGoodsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cityGoodsTableAdapter, Me._cityGoodsTableAdapter.Connection)
                    Me._cityGoodsTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._cityGoodsTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._cityGoodsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cityGoodsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cityGoodsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._cityNPCTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cityNPCTableAdapter, Me._cityNPCTableAdapter.Connection)
                    Me._cityNPCTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._cityNPCTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._cityNPCTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cityNPCTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cityNPCTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._citytypeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._citytypeTableAdapter, Me._citytypeTableAdapter.Connection)
                    Me._citytypeTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._citytypeTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._citytypeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._citytypeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._citytypeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._countryTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._countryTableAdapter, Me._countryTableAdapter.Connection)
                    Me._countryTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._countryTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._countryTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._countryTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._countryTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._disTypeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._disTypeTableAdapter, Me._disTypeTableAdapter.Connection)
                    Me._disTypeTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._disTypeTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._disTypeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._disTypeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._disTypeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._equipSourceTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._equipSourceTableAdapter, Me._equipSourceTableAdapter.Connection)
                    Me._equipSourceTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._equipSourceTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._equipSourceTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._equipSourceTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._equipSourceTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._sailTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sailTableAdapter, Me._sailTableAdapter.Connection)
                    Me._sailTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._sailTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._sailTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sailTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sailTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._formulaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._formulaTableAdapter, Me._formulaTableAdapter.Connection)
                    Me._formulaTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._formulaTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._formulaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._formulaTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._formulaTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._fsShipTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._fsShipTableAdapter, Me._fsShipTableAdapter.Connection)
                    Me._fsShipTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._fsShipTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._fsShipTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._fsShipTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._fsShipTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._gdataTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._gdataTableAdapter, Me._gdataTableAdapter.Connection)
                    Me._gdataTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._gdataTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._gdataTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._gdataTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._gdataTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._glimitTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._glimitTableAdapter, Me._glimitTableAdapter.Connection)
                    Me._glimitTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._glimitTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._glimitTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._glimitTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._glimitTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._glistTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._glistTableAdapter, Me._glistTableAdapter.Connection)
                    Me._glistTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._glistTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._glistTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._glistTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._glistTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._goodsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._goodsTableAdapter, Me._goodsTableAdapter.Connection)
                    Me._goodsTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._goodsTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._goodsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._goodsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._goodsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._goodsTypeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._goodsTypeTableAdapter, Me._goodsTypeTableAdapter.Connection)
                    Me._goodsTypeTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._goodsTypeTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._goodsTypeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._goodsTypeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._goodsTypeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._hullTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._hullTableAdapter, Me._hullTableAdapter.Connection)
                    Me._hullTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._hullTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._hullTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._hullTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._hullTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._itemsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._itemsTableAdapter, Me._itemsTableAdapter.Connection)
                    Me._itemsTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._itemsTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._itemsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._itemsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._itemsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._itemShopTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._itemShopTableAdapter, Me._itemShopTableAdapter.Connection)
                    Me._itemShopTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._itemShopTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._itemShopTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._itemShopTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._itemShopTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._itemTypeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._itemTypeTableAdapter, Me._itemTypeTableAdapter.Connection)
                    Me._itemTypeTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._itemTypeTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._itemTypeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._itemTypeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._itemTypeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._landTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._landTableAdapter, Me._landTableAdapter.Connection)
                    Me._landTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._landTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._landTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._landTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._landTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._nCshipTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._nCshipTableAdapter, Me._nCshipTableAdapter.Connection)
                    Me._nCshipTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._nCshipTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._nCshipTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._nCshipTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._nCshipTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._nT_buildTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._nT_buildTableAdapter, Me._nT_buildTableAdapter.Connection)
                    Me._nT_buildTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._nT_buildTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._nT_buildTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._nT_buildTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._nT_buildTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._nT_goodTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._nT_goodTableAdapter, Me._nT_goodTableAdapter.Connection)
                    Me._nT_goodTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._nT_goodTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._nT_goodTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._nT_goodTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._nT_goodTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._origSkillTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._origSkillTableAdapter, Me._origSkillTableAdapter.Connection)
                    Me._origSkillTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._origSkillTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._origSkillTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._origSkillTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._origSkillTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._proLimitTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._proLimitTableAdapter, Me._proLimitTableAdapter.Connection)
                    Me._proLimitTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._proLimitTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._proLimitTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._proLimitTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._proLimitTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._proListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._proListTableAdapter, Me._proListTableAdapter.Connection)
                    Me._proListTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._proListTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._proListTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._proListTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._proListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._punishTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._punishTableAdapter, Me._punishTableAdapter.Connection)
                    Me._punishTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._punishTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._punishTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._punishTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._punishTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._regionTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._regionTableAdapter, Me._regionTableAdapter.Connection)
                    Me._regionTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._regionTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._regionTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._regionTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._regionTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._seaAreaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._seaAreaTableAdapter, Me._seaAreaTableAdapter.Connection)
                    Me._seaAreaTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._seaAreaTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._seaAreaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._seaAreaTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._seaAreaTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._workTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._workTableAdapter, Me._workTableAdapter.Connection)
                    Me._workTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._workTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._workTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._workTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._workTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._shipTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._shipTableAdapter, Me._shipTableAdapter.Connection)
                    Me._shipTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._shipTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._shipTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._shipTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._shipTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._shipSkillTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._shipSkillTableAdapter, Me._shipSkillTableAdapter.Connection)
                    Me._shipSkillTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._shipSkillTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._shipSkillTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._shipSkillTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._shipSkillTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._shipTypeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._shipTypeTableAdapter, Me._shipTypeTableAdapter.Connection)
                    Me._shipTypeTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._shipTypeTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._shipTypeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._shipTypeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._shipTypeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._skillTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._skillTableAdapter, Me._skillTableAdapter.Connection)
                    Me._skillTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._skillTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._skillTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._skillTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._skillTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._partFormulaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._partFormulaTableAdapter, Me._partFormulaTableAdapter.Connection)
                    Me._partFormulaTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._partFormulaTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._partFormulaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._partFormulaTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._partFormulaTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._proLimit2TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._proLimit2TableAdapter, Me._proLimit2TableAdapter.Connection)
                    Me._proLimit2TableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._proLimit2TableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._proLimit2TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._proLimit2TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._proLimit2TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._uperTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._uperTableAdapter, Me._uperTableAdapter.Connection)
                    Me._uperTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._uperTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._uperTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._uperTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._uperTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._partTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._partTableAdapter, Me._partTableAdapter.Connection)
                    Me._partTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._partTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._partTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._partTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._partTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._m_astronomyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._m_astronomyTableAdapter, Me._m_astronomyTableAdapter.Connection)
                    Me._m_astronomyTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._m_astronomyTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._m_astronomyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._m_astronomyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._m_astronomyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._m_fishingTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._m_fishingTableAdapter, Me._m_fishingTableAdapter.Connection)
                    Me._m_fishingTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._m_fishingTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._m_fishingTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._m_fishingTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._m_fishingTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._m_researchTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._m_researchTableAdapter, Me._m_researchTableAdapter.Connection)
                    Me._m_researchTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._m_researchTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._m_researchTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._m_researchTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._m_researchTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._m_salvageTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._m_salvageTableAdapter, Me._m_salvageTableAdapter.Connection)
                    Me._m_salvageTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._m_salvageTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._m_salvageTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._m_salvageTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._m_salvageTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._m_weatherTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._m_weatherTableAdapter, Me._m_weatherTableAdapter.Connection)
                    Me._m_weatherTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._m_weatherTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._m_weatherTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._m_weatherTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._m_weatherTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._colorTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._colorTableAdapter, Me._colorTableAdapter.Connection)
                    Me._colorTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._colorTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._colorTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._colorTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._colorTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._mapTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._mapTableAdapter, Me._mapTableAdapter.Connection)
                    Me._mapTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._mapTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._mapTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._mapTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._mapTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._petTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._petTableAdapter, Me._petTableAdapter.Connection)
                    Me._petTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._petTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._petTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._petTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._petTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._crewEquipTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._crewEquipTableAdapter, Me._crewEquipTableAdapter.Connection)
                    Me._crewEquipTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._crewEquipTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._crewEquipTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._crewEquipTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._crewEquipTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._crewTypeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._crewTypeTableAdapter, Me._crewTypeTableAdapter.Connection)
                    Me._crewTypeTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._crewTypeTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._crewTypeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._crewTypeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._crewTypeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._starSurveyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._starSurveyTableAdapter, Me._starSurveyTableAdapter.Connection)
                    Me._starSurveyTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._starSurveyTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._starSurveyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._starSurveyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._starSurveyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._discoveryTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._discoveryTableAdapter, Me._discoveryTableAdapter.Connection)
                    Me._discoveryTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._discoveryTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._discoveryTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._discoveryTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._discoveryTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._panelingTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._panelingTableAdapter, Me._panelingTableAdapter.Connection)
                    Me._panelingTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._panelingTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._panelingTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._panelingTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._panelingTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._starTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._starTableAdapter, Me._starTableAdapter.Connection)
                    Me._starTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._starTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._starTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._starTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._starTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._transTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._transTableAdapter, Me._transTableAdapter.Connection)
                    Me._transTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._transTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._transTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._transTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._transTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._equipTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._equipTableAdapter, Me._equipTableAdapter.Connection)
                    Me._equipTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._equipTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._equipTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._equipTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._equipTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._questTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._questTableAdapter, Me._questTableAdapter.Connection)
                    Me._questTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._questTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._questTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._questTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._questTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._legacyThemeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._legacyThemeTableAdapter, Me._legacyThemeTableAdapter.Connection)
                    Me._legacyThemeTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._legacyThemeTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._legacyThemeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._legacyThemeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._legacyThemeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._legacyPiecesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._legacyPiecesTableAdapter, Me._legacyPiecesTableAdapter.Connection)
                    Me._legacyPiecesTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._legacyPiecesTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._legacyPiecesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._legacyPiecesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._legacyPiecesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._legacyDetailTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._legacyDetailTableAdapter, Me._legacyDetailTableAdapter.Connection)
                    Me._legacyDetailTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._legacyDetailTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._legacyDetailTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._legacyDetailTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._legacyDetailTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._alchemyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._alchemyTableAdapter, Me._alchemyTableAdapter.Connection)
                    Me._alchemyTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._alchemyTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    If Me._alchemyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._alchemyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._alchemyTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Perform updates -----------
                '
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '
                '---- Commit updates -----------
                '
                workTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    Global.System.Diagnostics.Debug.Assert((Not (backupDataSet) Is Nothing))
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As Global.System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._albumTableAdapter) Is Nothing) Then
                    Me._albumTableAdapter.Connection = CType(revertConnections(Me._albumTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._albumTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._albumSTableAdapter) Is Nothing) Then
                    Me._albumSTableAdapter.Connection = CType(revertConnections(Me._albumSTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._albumSTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._albumS2TableAdapter) Is Nothing) Then
                    Me._albumS2TableAdapter.Connection = CType(revertConnections(Me._albumS2TableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._albumS2TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._armTableAdapter) Is Nothing) Then
                    Me._armTableAdapter.Connection = CType(revertConnections(Me._armTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._armTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._assSkillTableAdapter) Is Nothing) Then
                    Me._assSkillTableAdapter.Connection = CType(revertConnections(Me._assSkillTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._assSkillTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._backSailTableAdapter) Is Nothing) Then
                    Me._backSailTableAdapter.Connection = CType(revertConnections(Me._backSailTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._backSailTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._bookTableAdapter) Is Nothing) Then
                    Me._bookTableAdapter.Connection = CType(revertConnections(Me._bookTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._bookTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._booklistTableAdapter) Is Nothing) Then
                    Me._booklistTableAdapter.Connection = CType(revertConnections(Me._booklistTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._booklistTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._bookSourceTableAdapter) Is Nothing) Then
                    Me._bookSourceTableAdapter.Connection = CType(revertConnections(Me._bookSourceTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._bookSourceTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cityTableAdapter) Is Nothing) Then
                    Me._cityTableAdapter.Connection = CType(revertConnections(Me._cityTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._cityTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cityGoodsTableAdapter) Is Nothing) Then
                    Me._cityGoodsTableAdapter.Connection = CType(revertConnections(Me._cityGoodsTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._cityGoodsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cityNPCTableAdapter) Is Nothing) Then
                    Me._cityNPCTableAdapter.Connection = CType(revertConnections(Me._cityNPCTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._cityNPCTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._citytypeTableAdapter) Is Nothing) Then
                    Me._citytypeTableAdapter.Connection = CType(revertConnections(Me._citytypeTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._citytypeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._countryTableAdapter) Is Nothing) Then
                    Me._countryTableAdapter.Connection = CType(revertConnections(Me._countryTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._countryTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._disTypeTableAdapter) Is Nothing) Then
                    Me._disTypeTableAdapter.Connection = CType(revertConnections(Me._disTypeTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._disTypeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._equipSourceTableAdapter) Is Nothing) Then
                    Me._equipSourceTableAdapter.Connection = CType(revertConnections(Me._equipSourceTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._equipSourceTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._sailTableAdapter) Is Nothing) Then
                    Me._sailTableAdapter.Connection = CType(revertConnections(Me._sailTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._sailTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._formulaTableAdapter) Is Nothing) Then
                    Me._formulaTableAdapter.Connection = CType(revertConnections(Me._formulaTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._formulaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._fsShipTableAdapter) Is Nothing) Then
                    Me._fsShipTableAdapter.Connection = CType(revertConnections(Me._fsShipTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._fsShipTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._gdataTableAdapter) Is Nothing) Then
                    Me._gdataTableAdapter.Connection = CType(revertConnections(Me._gdataTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._gdataTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._glimitTableAdapter) Is Nothing) Then
                    Me._glimitTableAdapter.Connection = CType(revertConnections(Me._glimitTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._glimitTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._glistTableAdapter) Is Nothing) Then
                    Me._glistTableAdapter.Connection = CType(revertConnections(Me._glistTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._glistTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._goodsTableAdapter) Is Nothing) Then
                    Me._goodsTableAdapter.Connection = CType(revertConnections(Me._goodsTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._goodsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._goodsTypeTableAdapter) Is Nothing) Then
                    Me._goodsTypeTableAdapter.Connection = CType(revertConnections(Me._goodsTypeTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._goodsTypeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._hullTableAdapter) Is Nothing) Then
                    Me._hullTableAdapter.Connection = CType(revertConnections(Me._hullTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._hullTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._itemsTableAdapter) Is Nothing) Then
                    Me._itemsTableAdapter.Connection = CType(revertConnections(Me._itemsTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._itemsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._itemShopTableAdapter) Is Nothing) Then
                    Me._itemShopTableAdapter.Connection = CType(revertConnections(Me._itemShopTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._itemShopTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._itemTypeTableAdapter) Is Nothing) Then
                    Me._itemTypeTableAdapter.Connection = CType(revertConnections(Me._itemTypeTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._itemTypeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._landTableAdapter) Is Nothing) Then
                    Me._landTableAdapter.Connection = CType(revertConnections(Me._landTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._landTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._nCshipTableAdapter) Is Nothing) Then
                    Me._nCshipTableAdapter.Connection = CType(revertConnections(Me._nCshipTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._nCshipTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._nT_buildTableAdapter) Is Nothing) Then
                    Me._nT_buildTableAdapter.Connection = CType(revertConnections(Me._nT_buildTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._nT_buildTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._nT_goodTableAdapter) Is Nothing) Then
                    Me._nT_goodTableAdapter.Connection = CType(revertConnections(Me._nT_goodTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._nT_goodTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._origSkillTableAdapter) Is Nothing) Then
                    Me._origSkillTableAdapter.Connection = CType(revertConnections(Me._origSkillTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._origSkillTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._proLimitTableAdapter) Is Nothing) Then
                    Me._proLimitTableAdapter.Connection = CType(revertConnections(Me._proLimitTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._proLimitTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._proListTableAdapter) Is Nothing) Then
                    Me._proListTableAdapter.Connection = CType(revertConnections(Me._proListTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._proListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._punishTableAdapter) Is Nothing) Then
                    Me._punishTableAdapter.Connection = CType(revertConnections(Me._punishTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._punishTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._regionTableAdapter) Is Nothing) Then
                    Me._regionTableAdapter.Connection = CType(revertConnections(Me._regionTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._regionTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._seaAreaTableAdapter) Is Nothing) Then
                    Me._seaAreaTableAdapter.Connection = CType(revertConnections(Me._seaAreaTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._seaAreaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._workTableAdapter) Is Nothing) Then
                    Me._workTableAdapter.Connection = CType(revertConnections(Me._workTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._workTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._shipTableAdapter) Is Nothing) Then
                    Me._shipTableAdapter.Connection = CType(revertConnections(Me._shipTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._shipTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._shipSkillTableAdapter) Is Nothing) Then
                    Me._shipSkillTableAdapter.Connection = CType(revertConnections(Me._shipSkillTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._shipSkillTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._shipTypeTableAdapter) Is Nothing) Then
                    Me._shipTypeTableAdapter.Connection = CType(revertConnections(Me._shipTypeTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._shipTypeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._skillTableAdapter) Is Nothing) Then
                    Me._skillTableAdapter.Connection = CType(revertConnections(Me._skillTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._skillTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._partFormulaTableAdapter) Is Nothing) Then
                    Me._partFormulaTableAdapter.Connection = CType(revertConnections(Me._partFormulaTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._partFormulaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._proLimit2TableAdapter) Is Nothing) Then
                    Me._proLimit2TableAdapter.Connection = CType(revertConnections(Me._proLimit2TableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._proLimit2TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._uperTableAdapter) Is Nothing) Then
                    Me._uperTableAdapter.Connection = CType(revertConnections(Me._uperTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._uperTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._partTableAdapter) Is Nothing) Then
                    Me._partTableAdapter.Connection = CType(revertConnections(Me._partTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._partTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._m_astronomyTableAdapter) Is Nothing) Then
                    Me._m_astronomyTableAdapter.Connection = CType(revertConnections(Me._m_astronomyTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._m_astronomyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._m_fishingTableAdapter) Is Nothing) Then
                    Me._m_fishingTableAdapter.Connection = CType(revertConnections(Me._m_fishingTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._m_fishingTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._m_researchTableAdapter) Is Nothing) Then
                    Me._m_researchTableAdapter.Connection = CType(revertConnections(Me._m_researchTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._m_researchTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._m_salvageTableAdapter) Is Nothing) Then
                    Me._m_salvageTableAdapter.Connection = CType(revertConnections(Me._m_salvageTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._m_salvageTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._m_weatherTableAdapter) Is Nothing) Then
                    Me._m_weatherTableAdapter.Connection = CType(revertConnections(Me._m_weatherTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._m_weatherTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._colorTableAdapter) Is Nothing) Then
                    Me._colorTableAdapter.Connection = CType(revertConnections(Me._colorTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._colorTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._mapTableAdapter) Is Nothing) Then
                    Me._mapTableAdapter.Connection = CType(revertConnections(Me._mapTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._mapTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._petTableAdapter) Is Nothing) Then
                    Me._petTableAdapter.Connection = CType(revertConnections(Me._petTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._petTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._crewEquipTableAdapter) Is Nothing) Then
                    Me._crewEquipTableAdapter.Connection = CType(revertConnections(Me._crewEquipTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._crewEquipTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._crewTypeTableAdapter) Is Nothing) Then
                    Me._crewTypeTableAdapter.Connection = CType(revertConnections(Me._crewTypeTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._crewTypeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._starSurveyTableAdapter) Is Nothing) Then
                    Me._starSurveyTableAdapter.Connection = CType(revertConnections(Me._starSurveyTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._starSurveyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._discoveryTableAdapter) Is Nothing) Then
                    Me._discoveryTableAdapter.Connection = CType(revertConnections(Me._discoveryTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._discoveryTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._panelingTableAdapter) Is Nothing) Then
                    Me._panelingTableAdapter.Connection = CType(revertConnections(Me._panelingTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._panelingTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._starTableAdapter) Is Nothing) Then
                    Me._starTableAdapter.Connection = CType(revertConnections(Me._starTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._starTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._transTableAdapter) Is Nothing) Then
                    Me._transTableAdapter.Connection = CType(revertConnections(Me._transTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._transTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._equipTableAdapter) Is Nothing) Then
                    Me._equipTableAdapter.Connection = CType(revertConnections(Me._equipTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._equipTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._questTableAdapter) Is Nothing) Then
                    Me._questTableAdapter.Connection = CType(revertConnections(Me._questTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._questTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._legacyThemeTableAdapter) Is Nothing) Then
                    Me._legacyThemeTableAdapter.Connection = CType(revertConnections(Me._legacyThemeTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._legacyThemeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._legacyPiecesTableAdapter) Is Nothing) Then
                    Me._legacyPiecesTableAdapter.Connection = CType(revertConnections(Me._legacyPiecesTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._legacyPiecesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._legacyDetailTableAdapter) Is Nothing) Then
                    Me._legacyDetailTableAdapter.Connection = CType(revertConnections(Me._legacyDetailTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._legacyDetailTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._alchemyTableAdapter) Is Nothing) Then
                    Me._alchemyTableAdapter.Connection = CType(revertConnections(Me._alchemyTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._alchemyTableAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
        
    End Class
    
End Namespace
