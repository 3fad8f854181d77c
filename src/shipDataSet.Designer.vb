Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("shipDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Partial Public Class shipDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablealbum As albumDataTable
    
    Private tablealbumS As albumSDataTable
    
    Private tablealbumS2 As albumS2DataTable
    
    Private tablearm As armDataTable
    
    Private tableassistant As assistantDataTable
    
    Private tableassSkill As assSkillDataTable
    
    Private tablebackSail As backSailDataTable
    
    Private tablebook As bookDataTable
    
    Private tablebooklist As booklistDataTable
    
    Private tablebookSource As bookSourceDataTable
    
    Private tablecity As cityDataTable
    
    Private tablecityGoods As cityGoodsDataTable
    
    Private tablecityNPC As cityNPCDataTable
    
    Private tablecitytype As citytypeDataTable
    
    Private tablecountry As countryDataTable
    
    Private tabledisType As disTypeDataTable
    
    Private tableequipSource As equipSourceDataTable
    
    Private tablesail As sailDataTable
    
    Private tableformula As formulaDataTable
    
    Private tablefsShip As fsShipDataTable
    
    Private tableGdata As GdataDataTable
    
    Private tableGlimit As GlimitDataTable
    
    Private tableGlist As GlistDataTable
    
    Private tablegoods As goodsDataTable
    
    Private tablegoodsType As goodsTypeDataTable
    
    Private tablehull As hullDataTable
    
    Private tableitems As itemsDataTable
    
    Private tableitemShop As itemShopDataTable
    
    Private tableitemType As itemTypeDataTable
    
    Private tableland As landDataTable
    
    Private tableNCship As NCshipDataTable
    
    Private tableNT_build As NT_buildDataTable
    
    Private tableNT_good As NT_goodDataTable
    
    Private tableorigSkill As origSkillDataTable
    
    Private tableproLimit As proLimitDataTable
    
    Private tableproList As proListDataTable
    
    Private tablepunish As punishDataTable
    
    Private tableregion As regionDataTable
    
    Private tableseaArea As seaAreaDataTable
    
    Private tablework As workDataTable
    
    Private tableship As shipDataTable
    
    Private tableshipSkill As shipSkillDataTable
    
    Private tableshipType As shipTypeDataTable
    
    Private tableskill As skillDataTable
    
    Private tablebooklist_查询 As booklist_查询DataTable
    
    Private tableLand_查询 As Land_查询DataTable
    
    Private tablehull查询 As hull查询DataTable
    
    Private tableitemShop_查询 As itemShop_查询DataTable
    
    Private tablepartFormula As partFormulaDataTable
    
    Private tableproLimit2 As proLimit2DataTable
    
    Private tableuper As uperDataTable
    
    Private tablepart As partDataTable
    
    Private tablem_astronomy As m_astronomyDataTable
    
    Private tablem_fishing As m_fishingDataTable
    
    Private tablem_research As m_researchDataTable
    
    Private tablem_salvage As m_salvageDataTable
    
    Private tablem_weather As m_weatherDataTable
    
    Private tablecolor As colorDataTable
    
    Private tablemap As mapDataTable
    
    Private tablepetskill As petskillDataTable
    
    Private tablepet As petDataTable
    
    Private tablecrewEquip As crewEquipDataTable
    
    Private tablecrewType As crewTypeDataTable
    
    Private tablestarSurvey As starSurveyDataTable
    
    Private tablediscovery As discoveryDataTable
    
    Private tablepaneling As panelingDataTable
    
    Private tablestar As starDataTable
    
    Private tabletrans As transDataTable
    
    Private tableequip As equipDataTable
    
    Private tablequest As questDataTable
    
    Private tableLegacyTheme As LegacyThemeDataTable
    
    Private tableLegacyPieces As LegacyPiecesDataTable
    
    Private tableLegacyDetail As LegacyDetailDataTable
    
    Private tableAlchemy As AlchemyDataTable
    
    Private relationbooklistbook As Global.System.Data.DataRelation
    
    Private relationitemsitemShop As Global.System.Data.DataRelation
    
    Private relationitemTypeitemShop As Global.System.Data.DataRelation
    
    Private relationcityland As Global.System.Data.DataRelation
    
    Private relationcityitemShop As Global.System.Data.DataRelation
    
    Private relationcityitemShop1 As Global.System.Data.DataRelation
    
    Private relationcityland1 As Global.System.Data.DataRelation
    
    Private relationcrewType_crewEquip As Global.System.Data.DataRelation
    
    Private relationitemShop_equip As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("album")) Is Nothing) Then
                MyBase.Tables.Add(New albumDataTable(ds.Tables("album")))
            End If
            If (Not (ds.Tables("albumS")) Is Nothing) Then
                MyBase.Tables.Add(New albumSDataTable(ds.Tables("albumS")))
            End If
            If (Not (ds.Tables("albumS2")) Is Nothing) Then
                MyBase.Tables.Add(New albumS2DataTable(ds.Tables("albumS2")))
            End If
            If (Not (ds.Tables("arm")) Is Nothing) Then
                MyBase.Tables.Add(New armDataTable(ds.Tables("arm")))
            End If
            If (Not (ds.Tables("assistant")) Is Nothing) Then
                MyBase.Tables.Add(New assistantDataTable(ds.Tables("assistant")))
            End If
            If (Not (ds.Tables("assSkill")) Is Nothing) Then
                MyBase.Tables.Add(New assSkillDataTable(ds.Tables("assSkill")))
            End If
            If (Not (ds.Tables("backSail")) Is Nothing) Then
                MyBase.Tables.Add(New backSailDataTable(ds.Tables("backSail")))
            End If
            If (Not (ds.Tables("book")) Is Nothing) Then
                MyBase.Tables.Add(New bookDataTable(ds.Tables("book")))
            End If
            If (Not (ds.Tables("booklist")) Is Nothing) Then
                MyBase.Tables.Add(New booklistDataTable(ds.Tables("booklist")))
            End If
            If (Not (ds.Tables("bookSource")) Is Nothing) Then
                MyBase.Tables.Add(New bookSourceDataTable(ds.Tables("bookSource")))
            End If
            If (Not (ds.Tables("city")) Is Nothing) Then
                MyBase.Tables.Add(New cityDataTable(ds.Tables("city")))
            End If
            If (Not (ds.Tables("cityGoods")) Is Nothing) Then
                MyBase.Tables.Add(New cityGoodsDataTable(ds.Tables("cityGoods")))
            End If
            If (Not (ds.Tables("cityNPC")) Is Nothing) Then
                MyBase.Tables.Add(New cityNPCDataTable(ds.Tables("cityNPC")))
            End If
            If (Not (ds.Tables("citytype")) Is Nothing) Then
                MyBase.Tables.Add(New citytypeDataTable(ds.Tables("citytype")))
            End If
            If (Not (ds.Tables("country")) Is Nothing) Then
                MyBase.Tables.Add(New countryDataTable(ds.Tables("country")))
            End If
            If (Not (ds.Tables("disType")) Is Nothing) Then
                MyBase.Tables.Add(New disTypeDataTable(ds.Tables("disType")))
            End If
            If (Not (ds.Tables("equipSource")) Is Nothing) Then
                MyBase.Tables.Add(New equipSourceDataTable(ds.Tables("equipSource")))
            End If
            If (Not (ds.Tables("sail")) Is Nothing) Then
                MyBase.Tables.Add(New sailDataTable(ds.Tables("sail")))
            End If
            If (Not (ds.Tables("formula")) Is Nothing) Then
                MyBase.Tables.Add(New formulaDataTable(ds.Tables("formula")))
            End If
            If (Not (ds.Tables("fsShip")) Is Nothing) Then
                MyBase.Tables.Add(New fsShipDataTable(ds.Tables("fsShip")))
            End If
            If (Not (ds.Tables("Gdata")) Is Nothing) Then
                MyBase.Tables.Add(New GdataDataTable(ds.Tables("Gdata")))
            End If
            If (Not (ds.Tables("Glimit")) Is Nothing) Then
                MyBase.Tables.Add(New GlimitDataTable(ds.Tables("Glimit")))
            End If
            If (Not (ds.Tables("Glist")) Is Nothing) Then
                MyBase.Tables.Add(New GlistDataTable(ds.Tables("Glist")))
            End If
            If (Not (ds.Tables("goods")) Is Nothing) Then
                MyBase.Tables.Add(New goodsDataTable(ds.Tables("goods")))
            End If
            If (Not (ds.Tables("goodsType")) Is Nothing) Then
                MyBase.Tables.Add(New goodsTypeDataTable(ds.Tables("goodsType")))
            End If
            If (Not (ds.Tables("hull")) Is Nothing) Then
                MyBase.Tables.Add(New hullDataTable(ds.Tables("hull")))
            End If
            If (Not (ds.Tables("items")) Is Nothing) Then
                MyBase.Tables.Add(New itemsDataTable(ds.Tables("items")))
            End If
            If (Not (ds.Tables("itemShop")) Is Nothing) Then
                MyBase.Tables.Add(New itemShopDataTable(ds.Tables("itemShop")))
            End If
            If (Not (ds.Tables("itemType")) Is Nothing) Then
                MyBase.Tables.Add(New itemTypeDataTable(ds.Tables("itemType")))
            End If
            If (Not (ds.Tables("land")) Is Nothing) Then
                MyBase.Tables.Add(New landDataTable(ds.Tables("land")))
            End If
            If (Not (ds.Tables("NCship")) Is Nothing) Then
                MyBase.Tables.Add(New NCshipDataTable(ds.Tables("NCship")))
            End If
            If (Not (ds.Tables("NT_build")) Is Nothing) Then
                MyBase.Tables.Add(New NT_buildDataTable(ds.Tables("NT_build")))
            End If
            If (Not (ds.Tables("NT_good")) Is Nothing) Then
                MyBase.Tables.Add(New NT_goodDataTable(ds.Tables("NT_good")))
            End If
            If (Not (ds.Tables("origSkill")) Is Nothing) Then
                MyBase.Tables.Add(New origSkillDataTable(ds.Tables("origSkill")))
            End If
            If (Not (ds.Tables("proLimit")) Is Nothing) Then
                MyBase.Tables.Add(New proLimitDataTable(ds.Tables("proLimit")))
            End If
            If (Not (ds.Tables("proList")) Is Nothing) Then
                MyBase.Tables.Add(New proListDataTable(ds.Tables("proList")))
            End If
            If (Not (ds.Tables("punish")) Is Nothing) Then
                MyBase.Tables.Add(New punishDataTable(ds.Tables("punish")))
            End If
            If (Not (ds.Tables("region")) Is Nothing) Then
                MyBase.Tables.Add(New regionDataTable(ds.Tables("region")))
            End If
            If (Not (ds.Tables("seaArea")) Is Nothing) Then
                MyBase.Tables.Add(New seaAreaDataTable(ds.Tables("seaArea")))
            End If
            If (Not (ds.Tables("work")) Is Nothing) Then
                MyBase.Tables.Add(New workDataTable(ds.Tables("work")))
            End If
            If (Not (ds.Tables("ship")) Is Nothing) Then
                MyBase.Tables.Add(New shipDataTable(ds.Tables("ship")))
            End If
            If (Not (ds.Tables("shipSkill")) Is Nothing) Then
                MyBase.Tables.Add(New shipSkillDataTable(ds.Tables("shipSkill")))
            End If
            If (Not (ds.Tables("shipType")) Is Nothing) Then
                MyBase.Tables.Add(New shipTypeDataTable(ds.Tables("shipType")))
            End If
            If (Not (ds.Tables("skill")) Is Nothing) Then
                MyBase.Tables.Add(New skillDataTable(ds.Tables("skill")))
            End If
            If (Not (ds.Tables("booklist 查询")) Is Nothing) Then
                MyBase.Tables.Add(New booklist_查询DataTable(ds.Tables("booklist 查询")))
            End If
            If (Not (ds.Tables("Land 查询")) Is Nothing) Then
                MyBase.Tables.Add(New Land_查询DataTable(ds.Tables("Land 查询")))
            End If
            If (Not (ds.Tables("hull查询")) Is Nothing) Then
                MyBase.Tables.Add(New hull查询DataTable(ds.Tables("hull查询")))
            End If
            If (Not (ds.Tables("itemShop 查询")) Is Nothing) Then
                MyBase.Tables.Add(New itemShop_查询DataTable(ds.Tables("itemShop 查询")))
            End If
            If (Not (ds.Tables("partFormula")) Is Nothing) Then
                MyBase.Tables.Add(New partFormulaDataTable(ds.Tables("partFormula")))
            End If
            If (Not (ds.Tables("proLimit2")) Is Nothing) Then
                MyBase.Tables.Add(New proLimit2DataTable(ds.Tables("proLimit2")))
            End If
            If (Not (ds.Tables("uper")) Is Nothing) Then
                MyBase.Tables.Add(New uperDataTable(ds.Tables("uper")))
            End If
            If (Not (ds.Tables("part")) Is Nothing) Then
                MyBase.Tables.Add(New partDataTable(ds.Tables("part")))
            End If
            If (Not (ds.Tables("m_astronomy")) Is Nothing) Then
                MyBase.Tables.Add(New m_astronomyDataTable(ds.Tables("m_astronomy")))
            End If
            If (Not (ds.Tables("m_fishing")) Is Nothing) Then
                MyBase.Tables.Add(New m_fishingDataTable(ds.Tables("m_fishing")))
            End If
            If (Not (ds.Tables("m_research")) Is Nothing) Then
                MyBase.Tables.Add(New m_researchDataTable(ds.Tables("m_research")))
            End If
            If (Not (ds.Tables("m_salvage")) Is Nothing) Then
                MyBase.Tables.Add(New m_salvageDataTable(ds.Tables("m_salvage")))
            End If
            If (Not (ds.Tables("m_weather")) Is Nothing) Then
                MyBase.Tables.Add(New m_weatherDataTable(ds.Tables("m_weather")))
            End If
            If (Not (ds.Tables("color")) Is Nothing) Then
                MyBase.Tables.Add(New colorDataTable(ds.Tables("color")))
            End If
            If (Not (ds.Tables("map")) Is Nothing) Then
                MyBase.Tables.Add(New mapDataTable(ds.Tables("map")))
            End If
            If (Not (ds.Tables("petskill")) Is Nothing) Then
                MyBase.Tables.Add(New petskillDataTable(ds.Tables("petskill")))
            End If
            If (Not (ds.Tables("pet")) Is Nothing) Then
                MyBase.Tables.Add(New petDataTable(ds.Tables("pet")))
            End If
            If (Not (ds.Tables("crewEquip")) Is Nothing) Then
                MyBase.Tables.Add(New crewEquipDataTable(ds.Tables("crewEquip")))
            End If
            If (Not (ds.Tables("crewType")) Is Nothing) Then
                MyBase.Tables.Add(New crewTypeDataTable(ds.Tables("crewType")))
            End If
            If (Not (ds.Tables("starSurvey")) Is Nothing) Then
                MyBase.Tables.Add(New starSurveyDataTable(ds.Tables("starSurvey")))
            End If
            If (Not (ds.Tables("discovery")) Is Nothing) Then
                MyBase.Tables.Add(New discoveryDataTable(ds.Tables("discovery")))
            End If
            If (Not (ds.Tables("paneling")) Is Nothing) Then
                MyBase.Tables.Add(New panelingDataTable(ds.Tables("paneling")))
            End If
            If (Not (ds.Tables("star")) Is Nothing) Then
                MyBase.Tables.Add(New starDataTable(ds.Tables("star")))
            End If
            If (Not (ds.Tables("trans")) Is Nothing) Then
                MyBase.Tables.Add(New transDataTable(ds.Tables("trans")))
            End If
            If (Not (ds.Tables("equip")) Is Nothing) Then
                MyBase.Tables.Add(New equipDataTable(ds.Tables("equip")))
            End If
            If (Not (ds.Tables("quest")) Is Nothing) Then
                MyBase.Tables.Add(New questDataTable(ds.Tables("quest")))
            End If
            If (Not (ds.Tables("LegacyTheme")) Is Nothing) Then
                MyBase.Tables.Add(New LegacyThemeDataTable(ds.Tables("LegacyTheme")))
            End If
            If (Not (ds.Tables("LegacyPieces")) Is Nothing) Then
                MyBase.Tables.Add(New LegacyPiecesDataTable(ds.Tables("LegacyPieces")))
            End If
            If (Not (ds.Tables("LegacyDetail")) Is Nothing) Then
                MyBase.Tables.Add(New LegacyDetailDataTable(ds.Tables("LegacyDetail")))
            End If
            If (Not (ds.Tables("Alchemy")) Is Nothing) Then
                MyBase.Tables.Add(New AlchemyDataTable(ds.Tables("Alchemy")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    '''<summary>
    '''Gets the typed table for album
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property album() As albumDataTable
        Get
            Return Me.tablealbum
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for albumS
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property albumS() As albumSDataTable
        Get
            Return Me.tablealbumS
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for albumS2
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property albumS2() As albumS2DataTable
        Get
            Return Me.tablealbumS2
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for arm
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property arm() As armDataTable
        Get
            Return Me.tablearm
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for assistant
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property assistant() As assistantDataTable
        Get
            Return Me.tableassistant
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for assSkill
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property assSkill() As assSkillDataTable
        Get
            Return Me.tableassSkill
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for backSail
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property backSail() As backSailDataTable
        Get
            Return Me.tablebackSail
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for book
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property book() As bookDataTable
        Get
            Return Me.tablebook
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for booklist
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property booklist() As booklistDataTable
        Get
            Return Me.tablebooklist
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for bookSource
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property bookSource() As bookSourceDataTable
        Get
            Return Me.tablebookSource
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for city
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property city() As cityDataTable
        Get
            Return Me.tablecity
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for cityGoods
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cityGoods() As cityGoodsDataTable
        Get
            Return Me.tablecityGoods
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for cityNPC
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cityNPC() As cityNPCDataTable
        Get
            Return Me.tablecityNPC
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for citytype
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property citytype() As citytypeDataTable
        Get
            Return Me.tablecitytype
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for country
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property country() As countryDataTable
        Get
            Return Me.tablecountry
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for disType
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property disType() As disTypeDataTable
        Get
            Return Me.tabledisType
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for equipSource
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property equipSource() As equipSourceDataTable
        Get
            Return Me.tableequipSource
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for sail
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sail() As sailDataTable
        Get
            Return Me.tablesail
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for formula
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property formula() As formulaDataTable
        Get
            Return Me.tableformula
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for fsShip
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fsShip() As fsShipDataTable
        Get
            Return Me.tablefsShip
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for Gdata
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gdata() As GdataDataTable
        Get
            Return Me.tableGdata
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for Glimit
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Glimit() As GlimitDataTable
        Get
            Return Me.tableGlimit
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for Glist
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Glist() As GlistDataTable
        Get
            Return Me.tableGlist
        End Get
    End Property
    
End Class
