Option Strict Off
Option Explicit On

Namespace shipDataSetTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _albumTableAdapter As albumTableAdapter
        
        Private _albumSTableAdapter As albumSTableAdapter
        
        Private _albumS2TableAdapter As albumS2TableAdapter
        
        Private _armTableAdapter As armTableAdapter
        
        Private _assSkillTableAdapter As assSkillTableAdapter
        
        Private _backSailTableAdapter As backSailTableAdapter
        
        Private _bookTableAdapter As bookTableAdapter
        
        Private _booklistTableAdapter As booklistTableAdapter
        
        Private _bookSourceTableAdapter As bookSourceTableAdapter
        
        Private _cityTableAdapter As cityTableAdapter
        
        Private _cityGoodsTableAdapter As cityGoodsTableAdapter
        
        Private _cityNPCTableAdapter As cityNPCTableAdapter
        
        Private _citytypeTableAdapter As citytypeTableAdapter
        
        Private _countryTableAdapter As countryTableAdapter
        
        Private _disTypeTableAdapter As disTypeTableAdapter
        
        Private _equipSourceTableAdapter As equipSourceTableAdapter
        
        Private _sailTableAdapter As sailTableAdapter
        
        Private _formulaTableAdapter As formulaTableAdapter
        
        Private _fsShipTableAdapter As fsShipTableAdapter
        
        Private _gdataTableAdapter As GdataTableAdapter
        
        Private _glimitTableAdapter As GlimitTableAdapter
        
        Private _glistTableAdapter As GlistTableAdapter
        
        Private _goodsTableAdapter As goodsTableAdapter
        
        Private _goodsTypeTableAdapter As goodsTypeTableAdapter
        
        Private _hullTableAdapter As hullTableAdapter
        
        Private _itemsTableAdapter As itemsTableAdapter
        
        Private _itemShopTableAdapter As itemShopTableAdapter
        
        Private _itemTypeTableAdapter As itemTypeTableAdapter
        
        Private _landTableAdapter As landTableAdapter
        
        Private _nCshipTableAdapter As NCshipTableAdapter
        
        Private _nT_buildTableAdapter As NT_buildTableAdapter
        
        Private _nT_goodTableAdapter As NT_goodTableAdapter
        
        Private _origSkillTableAdapter As origSkillTableAdapter
        
        Private _proLimitTableAdapter As proLimitTableAdapter
        
        Private _proListTableAdapter As proListTableAdapter
        
        Private _punishTableAdapter As punishTableAdapter
        
        Private _regionTableAdapter As regionTableAdapter
        
        Private _seaAreaTableAdapter As seaAreaTableAdapter
        
        Private _workTableAdapter As workTableAdapter
        
        Private _shipTableAdapter As shipTableAdapter
        
        Private _shipSkillTableAdapter As shipSkillTableAdapter
        
        Private _shipTypeTableAdapter As shipTypeTableAdapter
        
        Private _skillTableAdapter As skillTableAdapter
        
        Private _partFormulaTableAdapter As partFormulaTableAdapter
        
        Private _proLimit2TableAdapter As proLimit2TableAdapter
        
        Private _uperTableAdapter As uperTableAdapter
        
        Private _partTableAdapter As partTableAdapter
        
        Private _m_astronomyTableAdapter As m_astronomyTableAdapter
        
        Private _m_fishingTableAdapter As m_fishingTableAdapter
        
        Private _m_researchTableAdapter As m_researchTableAdapter
        
        Private _m_salvageTableAdapter As m_salvageTableAdapter
        
        Private _m_weatherTableAdapter As m_weatherTableAdapter
        
        Private _colorTableAdapter As colorTableAdapter
        
        Private _mapTableAdapter As mapTableAdapter
        
        Private _petTableAdapter As petTableAdapter
        
        Private _crewEquipTableAdapter As crewEquipTableAdapter
        
        Private _crewTypeTableAdapter As crewTypeTableAdapter
        
        Private _starSurveyTableAdapter As starSurveyTableAdapter
        
        Private _discoveryTableAdapter As discoveryTableAdapter
        
        Private _panelingTableAdapter As panelingTableAdapter
        
        Private _starTableAdapter As starTableAdapter
        
        Private _transTableAdapter As transTableAdapter
        
        Private _equipTableAdapter As equipTableAdapter
        
        Private _questTableAdapter As questTableAdapter
        
        Private _legacyThemeTableAdapter As LegacyThemeTableAdapter
        
        Private _legacyPiecesTableAdapter As LegacyPiecesTableAdapter
        
        Private _legacyDetailTableAdapter As LegacyDetailTableAdapter
        
        Private _alchemyTableAdapter As AlchemyTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._albumTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._albumSTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._albumS2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._armTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._assSkillTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._backSailTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._bookTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._booklistTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._bookSourceTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cityTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cityGoodsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cityNPCTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._citytypeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._countryTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._disTypeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._equipSourceTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sailTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._formulaTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._fsShipTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._gdataTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._glimitTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._glistTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._goodsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._goodsTypeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._hullTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._itemsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._itemShopTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._itemTypeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._landTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._nCshipTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._nT_buildTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._nT_goodTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._origSkillTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._proLimitTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._proListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._punishTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._regionTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._seaAreaTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._workTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._shipTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._shipSkillTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._shipTypeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._skillTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._partFormulaTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._proLimit2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._uperTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._partTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._m_astronomyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._m_fishingTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._m_researchTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._m_salvageTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._m_weatherTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._colorTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._mapTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._petTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._crewEquipTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._crewTypeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._starSurveyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._discoveryTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._panelingTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._starTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._transTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._equipTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._questTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._legacyThemeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._legacyPiecesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._legacyDetailTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._alchemyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
        
    End Class
    
End Namespace
