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
    
    
    '''<summary>
    '''Gets the typed table for goods
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property goods() As goodsDataTable
        Get
            Return Me.tablegoods
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for goodsType
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property goodsType() As goodsTypeDataTable
        Get
            Return Me.tablegoodsType
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for hull
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property hull() As hullDataTable
        Get
            Return Me.tablehull
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for items
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property items() As itemsDataTable
        Get
            Return Me.tableitems
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for itemShop
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property itemShop() As itemShopDataTable
        Get
            Return Me.tableitemShop
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for itemType
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property itemType() As itemTypeDataTable
        Get
            Return Me.tableitemType
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for land
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property land() As landDataTable
        Get
            Return Me.tableland
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for NCship
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NCship() As NCshipDataTable
        Get
            Return Me.tableNCship
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for NT_build
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NT_build() As NT_buildDataTable
        Get
            Return Me.tableNT_build
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for NT_good
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NT_good() As NT_goodDataTable
        Get
            Return Me.tableNT_good
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for origSkill
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property origSkill() As origSkillDataTable
        Get
            Return Me.tableorigSkill
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for proLimit
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property proLimit() As proLimitDataTable
        Get
            Return Me.tableproLimit
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for proList
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property proList() As proListDataTable
        Get
            Return Me.tableproList
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for punish
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property punish() As punishDataTable
        Get
            Return Me.tablepunish
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for region
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _region() As regionDataTable
        Get
            Return Me.tableregion
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for seaArea
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property seaArea() As seaAreaDataTable
        Get
            Return Me.tableseaArea
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for work
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property work() As workDataTable
        Get
            Return Me.tablework
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for ship
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ship() As shipDataTable
        Get
            Return Me.tableship
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for shipSkill
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property shipSkill() As shipSkillDataTable
        Get
            Return Me.tableshipSkill
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for shipType
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property shipType() As shipTypeDataTable
        Get
            Return Me.tableshipType
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for skill
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property skill() As skillDataTable
        Get
            Return Me.tableskill
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for booklist 查询
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property booklist_查询() As booklist_查询DataTable
        Get
            Return Me.tablebooklist_查询
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for Land 查询
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Land_查询() As Land_查询DataTable
        Get
            Return Me.tableLand_查询
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for hull查询
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property hull查询() As hull查询DataTable
        Get
            Return Me.tablehull查询
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for itemShop 查询
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property itemShop_查询() As itemShop_查询DataTable
        Get
            Return Me.tableitemShop_查询
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for partFormula
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property partFormula() As partFormulaDataTable
        Get
            Return Me.tablepartFormula
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for proLimit2
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property proLimit2() As proLimit2DataTable
        Get
            Return Me.tableproLimit2
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for uper
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property uper() As uperDataTable
        Get
            Return Me.tableuper
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for part
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property part() As partDataTable
        Get
            Return Me.tablepart
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for m_astronomy
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property m_astronomy() As m_astronomyDataTable
        Get
            Return Me.tablem_astronomy
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for m_fishing
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property m_fishing() As m_fishingDataTable
        Get
            Return Me.tablem_fishing
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for m_research
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property m_research() As m_researchDataTable
        Get
            Return Me.tablem_research
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for m_salvage
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property m_salvage() As m_salvageDataTable
        Get
            Return Me.tablem_salvage
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for m_weather
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property m_weather() As m_weatherDataTable
        Get
            Return Me.tablem_weather
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for color
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property color() As colorDataTable
        Get
            Return Me.tablecolor
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for map
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property map() As mapDataTable
        Get
            Return Me.tablemap
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for petskill
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property petskill() As petskillDataTable
        Get
            Return Me.tablepetskill
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for pet
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pet() As petDataTable
        Get
            Return Me.tablepet
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for crewEquip
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property crewEquip() As crewEquipDataTable
        Get
            Return Me.tablecrewEquip
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for crewType
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property crewType() As crewTypeDataTable
        Get
            Return Me.tablecrewType
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for starSurvey
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property starSurvey() As starSurveyDataTable
        Get
            Return Me.tablestarSurvey
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for discovery
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property discovery() As discoveryDataTable
        Get
            Return Me.tablediscovery
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for paneling
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paneling() As panelingDataTable
        Get
            Return Me.tablepaneling
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for star
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property star() As starDataTable
        Get
            Return Me.tablestar
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for trans
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property trans() As transDataTable
        Get
            Return Me.tabletrans
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for equip
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property equip() As equipDataTable
        Get
            Return Me.tableequip
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for quest
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property quest() As questDataTable
        Get
            Return Me.tablequest
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for LegacyTheme
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LegacyTheme() As LegacyThemeDataTable
        Get
            Return Me.tableLegacyTheme
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for LegacyPieces
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LegacyPieces() As LegacyPiecesDataTable
        Get
            Return Me.tableLegacyPieces
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for LegacyDetail
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LegacyDetail() As LegacyDetailDataTable
        Get
            Return Me.tableLegacyDetail
        End Get
    End Property
    
    '''<summary>
    '''Gets the typed table for Alchemy
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Alchemy() As AlchemyDataTable
        Get
            Return Me.tableAlchemy
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "shipDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/shipDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablealbum = New albumDataTable()
        MyBase.Tables.Add(Me.tablealbum)
        Me.tablealbumS = New albumSDataTable()
        MyBase.Tables.Add(Me.tablealbumS)
        Me.tablealbumS2 = New albumS2DataTable()
        MyBase.Tables.Add(Me.tablealbumS2)
        Me.tablearm = New armDataTable()
        MyBase.Tables.Add(Me.tablearm)
        Me.tableassistant = New assistantDataTable()
        MyBase.Tables.Add(Me.tableassistant)
        Me.tableassSkill = New assSkillDataTable()
        MyBase.Tables.Add(Me.tableassSkill)
        Me.tablebackSail = New backSailDataTable()
        MyBase.Tables.Add(Me.tablebackSail)
        Me.tablebook = New bookDataTable()
        MyBase.Tables.Add(Me.tablebook)
        Me.tablebooklist = New booklistDataTable()
        MyBase.Tables.Add(Me.tablebooklist)
        Me.tablebookSource = New bookSourceDataTable()
        MyBase.Tables.Add(Me.tablebookSource)
        Me.tablecity = New cityDataTable()
        MyBase.Tables.Add(Me.tablecity)
        Me.tablecityGoods = New cityGoodsDataTable()
        MyBase.Tables.Add(Me.tablecityGoods)
        Me.tablecityNPC = New cityNPCDataTable()
        MyBase.Tables.Add(Me.tablecityNPC)
        Me.tablecitytype = New citytypeDataTable()
        MyBase.Tables.Add(Me.tablecitytype)
        Me.tablecountry = New countryDataTable()
        MyBase.Tables.Add(Me.tablecountry)
        Me.tabledisType = New disTypeDataTable()
        MyBase.Tables.Add(Me.tabledisType)
        Me.tableequipSource = New equipSourceDataTable()
        MyBase.Tables.Add(Me.tableequipSource)
        Me.tablesail = New sailDataTable()
        MyBase.Tables.Add(Me.tablesail)
        Me.tableformula = New formulaDataTable()
        MyBase.Tables.Add(Me.tableformula)
        Me.tablefsShip = New fsShipDataTable()
        MyBase.Tables.Add(Me.tablefsShip)
        Me.tableGdata = New GdataDataTable()
        MyBase.Tables.Add(Me.tableGdata)
        Me.tableGlimit = New GlimitDataTable()
        MyBase.Tables.Add(Me.tableGlimit)
        Me.tableGlist = New GlistDataTable()
        MyBase.Tables.Add(Me.tableGlist)
        Me.tablegoods = New goodsDataTable()
        MyBase.Tables.Add(Me.tablegoods)
        Me.tablegoodsType = New goodsTypeDataTable()
        MyBase.Tables.Add(Me.tablegoodsType)
        Me.tablehull = New hullDataTable()
        MyBase.Tables.Add(Me.tablehull)
        Me.tableitems = New itemsDataTable()
        MyBase.Tables.Add(Me.tableitems)
        Me.tableitemShop = New itemShopDataTable()
        MyBase.Tables.Add(Me.tableitemShop)
        Me.tableitemType = New itemTypeDataTable()
        MyBase.Tables.Add(Me.tableitemType)
        Me.tableland = New landDataTable()
        MyBase.Tables.Add(Me.tableland)
        Me.tableNCship = New NCshipDataTable()
        MyBase.Tables.Add(Me.tableNCship)
        Me.tableNT_build = New NT_buildDataTable()
        MyBase.Tables.Add(Me.tableNT_build)
        Me.tableNT_good = New NT_goodDataTable()
        MyBase.Tables.Add(Me.tableNT_good)
        Me.tableorigSkill = New origSkillDataTable()
        MyBase.Tables.Add(Me.tableorigSkill)
        Me.tableproLimit = New proLimitDataTable()
        MyBase.Tables.Add(Me.tableproLimit)
        Me.tableproList = New proListDataTable()
        MyBase.Tables.Add(Me.tableproList)
        Me.tablepunish = New punishDataTable()
        MyBase.Tables.Add(Me.tablepunish)
        Me.tableregion = New regionDataTable()
        MyBase.Tables.Add(Me.tableregion)
        Me.tableseaArea = New seaAreaDataTable()
        MyBase.Tables.Add(Me.tableseaArea)
        Me.tablework = New workDataTable()
        MyBase.Tables.Add(Me.tablework)
        Me.tableship = New shipDataTable()
        MyBase.Tables.Add(Me.tableship)
        Me.tableshipSkill = New shipSkillDataTable()
        MyBase.Tables.Add(Me.tableshipSkill)
        Me.tableshipType = New shipTypeDataTable()
        MyBase.Tables.Add(Me.tableshipType)
        Me.tableskill = New skillDataTable()
        MyBase.Tables.Add(Me.tableskill)
        Me.tablebooklist_查询 = New booklist_查询DataTable()
        MyBase.Tables.Add(Me.tablebooklist_查询)
        Me.tableLand_查询 = New Land_查询DataTable()
        MyBase.Tables.Add(Me.tableLand_查询)
        Me.tablehull查询 = New hull查询DataTable()
        MyBase.Tables.Add(Me.tablehull查询)
        Me.tableitemShop_查询 = New itemShop_查询DataTable()
        MyBase.Tables.Add(Me.tableitemShop_查询)
        Me.tablepartFormula = New partFormulaDataTable()
        MyBase.Tables.Add(Me.tablepartFormula)
        Me.tableproLimit2 = New proLimit2DataTable()
        MyBase.Tables.Add(Me.tableproLimit2)
        Me.tableuper = New uperDataTable()
        MyBase.Tables.Add(Me.tableuper)
        Me.tablepart = New partDataTable()
        MyBase.Tables.Add(Me.tablepart)
        Me.tablem_astronomy = New m_astronomyDataTable()
        MyBase.Tables.Add(Me.tablem_astronomy)
        Me.tablem_fishing = New m_fishingDataTable()
        MyBase.Tables.Add(Me.tablem_fishing)
        Me.tablem_research = New m_researchDataTable()
        MyBase.Tables.Add(Me.tablem_research)
        Me.tablem_salvage = New m_salvageDataTable()
        MyBase.Tables.Add(Me.tablem_salvage)
        Me.tablem_weather = New m_weatherDataTable()
        MyBase.Tables.Add(Me.tablem_weather)
        Me.tablecolor = New colorDataTable()
        MyBase.Tables.Add(Me.tablecolor)
        Me.tablemap = New mapDataTable()
        MyBase.Tables.Add(Me.tablemap)
        Me.tablepetskill = New petskillDataTable()
        MyBase.Tables.Add(Me.tablepetskill)
        Me.tablepet = New petDataTable()
        MyBase.Tables.Add(Me.tablepet)
        Me.tablecrewEquip = New crewEquipDataTable()
        MyBase.Tables.Add(Me.tablecrewEquip)
        Me.tablecrewType = New crewTypeDataTable()
        MyBase.Tables.Add(Me.tablecrewType)
        Me.tablestarSurvey = New starSurveyDataTable()
        MyBase.Tables.Add(Me.tablestarSurvey)
        Me.tablediscovery = New discoveryDataTable()
        MyBase.Tables.Add(Me.tablediscovery)
        Me.tablepaneling = New panelingDataTable()
        MyBase.Tables.Add(Me.tablepaneling)
        Me.tablestar = New starDataTable()
        MyBase.Tables.Add(Me.tablestar)
        Me.tabletrans = New transDataTable()
        MyBase.Tables.Add(Me.tabletrans)
        Me.tableequip = New equipDataTable()
        MyBase.Tables.Add(Me.tableequip)
        Me.tablequest = New questDataTable()
        MyBase.Tables.Add(Me.tablequest)
        Me.tableLegacyTheme = New LegacyThemeDataTable()
        MyBase.Tables.Add(Me.tableLegacyTheme)
        Me.tableLegacyPieces = New LegacyPiecesDataTable()
        MyBase.Tables.Add(Me.tableLegacyPieces)
        Me.tableLegacyDetail = New LegacyDetailDataTable()
        MyBase.Tables.Add(Me.tableLegacyDetail)
        Me.tableAlchemy = New AlchemyDataTable()
        MyBase.Tables.Add(Me.tableAlchemy)
        Me.relationbooklistbook = New Global.System.Data.DataRelation("booklistbook", New Global.System.Data.DataColumn() {Me.tablebooklist.bookIDColumn}, New Global.System.Data.DataColumn() {Me.tablebook.IDColumn}, false)
        Me.Relations.Add(Me.relationbooklistbook)
        Me.relationitemsitemShop = New Global.System.Data.DataRelation("itemsitemShop", New Global.System.Data.DataColumn() {Me.tableitems.IDColumn}, New Global.System.Data.DataColumn() {Me.tableitemShop.itemIDColumn}, false)
        Me.Relations.Add(Me.relationitemsitemShop)
        Me.relationitemTypeitemShop = New Global.System.Data.DataRelation("itemTypeitemShop", New Global.System.Data.DataColumn() {Me.tableitemType.IDColumn}, New Global.System.Data.DataColumn() {Me.tableitemShop.typeIDColumn}, false)
        Me.Relations.Add(Me.relationitemTypeitemShop)
        Me.relationcityland = New Global.System.Data.DataRelation("cityland", New Global.System.Data.DataColumn() {Me.tablecity.IDColumn}, New Global.System.Data.DataColumn() {Me.tableland.cityIDColumn}, false)
        Me.Relations.Add(Me.relationcityland)
        Me.relationcityitemShop = New Global.System.Data.DataRelation("cityitemShop", New Global.System.Data.DataColumn() {Me.tablecity.IDColumn}, New Global.System.Data.DataColumn() {Me.tableitemShop.cityIDColumn}, false)
        Me.Relations.Add(Me.relationcityitemShop)
        Me.relationcityitemShop1 = New Global.System.Data.DataRelation("cityitemShop1", New Global.System.Data.DataColumn() {Me.tablecity.IDColumn}, New Global.System.Data.DataColumn() {Me.tableitemShop.cityID2Column}, false)
        Me.Relations.Add(Me.relationcityitemShop1)
        Me.relationcityland1 = New Global.System.Data.DataRelation("cityland1", New Global.System.Data.DataColumn() {Me.tablecity.IDColumn}, New Global.System.Data.DataColumn() {Me.tableland.cityID2Column}, false)
        Me.Relations.Add(Me.relationcityland1)
        Me.relationcrewType_crewEquip = New Global.System.Data.DataRelation("crewType_crewEquip", New Global.System.Data.DataColumn() {Me.tablecrewType.IDColumn}, New Global.System.Data.DataColumn() {Me.tablecrewEquip.crewTypeIDColumn}, false)
        Me.Relations.Add(Me.relationcrewType_crewEquip)
        Me.relationitemShop_equip = New Global.System.Data.DataRelation("itemShop_equip", New Global.System.Data.DataColumn() {Me.tableitemShop.IDColumn}, New Global.System.Data.DataColumn() {Me.tableequip.itemShopIDColumn}, false)
        Me.Relations.Add(Me.relationitemShop_equip)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class albumDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column中文 As Global.System.Data.DataColumn
                Private column说明 As Global.System.Data.DataColumn
                Private columnnpcName As Global.System.Data.DataColumn
                Private column报酬 As Global.System.Data.DataColumn
                Private column报酬ID As Global.System.Data.DataColumn
                Private columncityID As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "album"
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
            Me.column中文 = MyBase.Columns("中文")
            Me.column说明 = MyBase.Columns("说明")
            Me.columnnpcName = MyBase.Columns("npcName")
            Me.column报酬 = MyBase.Columns("报酬")
            Me.column报酬ID = MyBase.Columns("报酬ID")
            Me.columncityID = MyBase.Columns("cityID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column中文 = New Global.System.Data.DataColumn("中文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column中文)
            Me.column说明 = New Global.System.Data.DataColumn("说明", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column说明)
            Me.columnnpcName = New Global.System.Data.DataColumn("npcName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnpcName)
            Me.column报酬 = New Global.System.Data.DataColumn("报酬", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column报酬)
            Me.column报酬ID = New Global.System.Data.DataColumn("报酬ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column报酬ID)
            Me.columncityID = New Global.System.Data.DataColumn("cityID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncityID)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class albumSDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private columnmID As Global.System.Data.DataColumn
                Private columnname As Global.System.Data.DataColumn
                Private columntype As Global.System.Data.DataColumn
                Private columngID As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "albumS"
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
            Me.columnmID = MyBase.Columns("mID")
            Me.columnname = MyBase.Columns("name")
            Me.columntype = MyBase.Columns("type")
            Me.columngID = MyBase.Columns("gID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnmID = New Global.System.Data.DataColumn("mID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmID)
            Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname)
            Me.columntype = New Global.System.Data.DataColumn("type", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntype)
            Me.columngID = New Global.System.Data.DataColumn("gID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngID)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class albumS2DataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private columngoodID As Global.System.Data.DataColumn
                Private column出处 As Global.System.Data.DataColumn
                Private column详细 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "albumS2"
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
            Me.columngoodID = MyBase.Columns("goodID")
            Me.column出处 = MyBase.Columns("出处")
            Me.column详细 = MyBase.Columns("详细")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columngoodID = New Global.System.Data.DataColumn("goodID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngoodID)
            Me.column出处 = New Global.System.Data.DataColumn("出处", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出处)
            Me.column详细 = New Global.System.Data.DataColumn("详细", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column详细)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class armDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnid As Global.System.Data.DataColumn
                Private column名称 As Global.System.Data.DataColumn
                Private column甲 As Global.System.Data.DataColumn
                Private column速 As Global.System.Data.DataColumn
                Private column纵 As Global.System.Data.DataColumn
                Private column横 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "arm"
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
            Me.columnid = MyBase.Columns("id")
            Me.column名称 = MyBase.Columns("名称")
            Me.column甲 = MyBase.Columns("甲")
            Me.column速 = MyBase.Columns("速")
            Me.column纵 = MyBase.Columns("纵")
            Me.column横 = MyBase.Columns("横")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.column名称 = New Global.System.Data.DataColumn("名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column名称)
            Me.column甲 = New Global.System.Data.DataColumn("甲", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column甲)
            Me.column速 = New Global.System.Data.DataColumn("速", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column速)
            Me.column纵 = New Global.System.Data.DataColumn("纵", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column纵)
            Me.column横 = New Global.System.Data.DataColumn("横", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column横)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class assistantDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column姓名 As Global.System.Data.DataColumn
                Private column国籍 As Global.System.Data.DataColumn
                Private column救助海域 As Global.System.Data.DataColumn
                Private column性别 As Global.System.Data.DataColumn
                Private column职业 As Global.System.Data.DataColumn
                Private column城市 As Global.System.Data.DataColumn
                Private column语言技能 As Global.System.Data.DataColumn
                Private column图片 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "assistant"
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
            Me.column姓名 = MyBase.Columns("姓名")
            Me.column国籍 = MyBase.Columns("国籍")
            Me.column救助海域 = MyBase.Columns("救助海域")
            Me.column性别 = MyBase.Columns("性别")
            Me.column职业 = MyBase.Columns("职业")
            Me.column城市 = MyBase.Columns("城市")
            Me.column语言技能 = MyBase.Columns("语言技能")
            Me.column图片 = MyBase.Columns("图片")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column姓名 = New Global.System.Data.DataColumn("姓名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column姓名)
            Me.column国籍 = New Global.System.Data.DataColumn("国籍", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column国籍)
            Me.column救助海域 = New Global.System.Data.DataColumn("救助海域", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column救助海域)
            Me.column性别 = New Global.System.Data.DataColumn("性别", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column性别)
            Me.column职业 = New Global.System.Data.DataColumn("职业", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column职业)
            Me.column城市 = New Global.System.Data.DataColumn("城市", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column城市)
            Me.column语言技能 = New Global.System.Data.DataColumn("语言技能", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column语言技能)
            Me.column图片 = New Global.System.Data.DataColumn("图片", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column图片)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class assSkillDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column副官ID As Global.System.Data.DataColumn
                Private column技能ID As Global.System.Data.DataColumn
                Private column副官名 As Global.System.Data.DataColumn
                Private column技能类别 As Global.System.Data.DataColumn
                Private column技能名 As Global.System.Data.DataColumn
                Private column负责内容 As Global.System.Data.DataColumn
                Private column适应性值 As Global.System.Data.DataColumn
                Private column冒 As Global.System.Data.DataColumn
                Private column商 As Global.System.Data.DataColumn
                Private column战 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "assSkill"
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
            Me.column副官ID = MyBase.Columns("副官ID")
            Me.column技能ID = MyBase.Columns("技能ID")
            Me.column副官名 = MyBase.Columns("副官名")
            Me.column技能类别 = MyBase.Columns("技能类别")
            Me.column技能名 = MyBase.Columns("技能名")
            Me.column负责内容 = MyBase.Columns("负责内容")
            Me.column适应性值 = MyBase.Columns("适应性值")
            Me.column冒 = MyBase.Columns("冒")
            Me.column商 = MyBase.Columns("商")
            Me.column战 = MyBase.Columns("战")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column副官ID = New Global.System.Data.DataColumn("副官ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column副官ID)
            Me.column技能ID = New Global.System.Data.DataColumn("技能ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column技能ID)
            Me.column副官名 = New Global.System.Data.DataColumn("副官名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column副官名)
            Me.column技能类别 = New Global.System.Data.DataColumn("技能类别", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column技能类别)
            Me.column技能名 = New Global.System.Data.DataColumn("技能名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column技能名)
            Me.column负责内容 = New Global.System.Data.DataColumn("负责内容", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column负责内容)
            Me.column适应性值 = New Global.System.Data.DataColumn("适应性值", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column适应性值)
            Me.column冒 = New Global.System.Data.DataColumn("冒", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column冒)
            Me.column商 = New Global.System.Data.DataColumn("商", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商)
            Me.column战 = New Global.System.Data.DataColumn("战", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column战)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class backSailDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column名称 As Global.System.Data.DataColumn
                Private column纵 As Global.System.Data.DataColumn
                Private column横 As Global.System.Data.DataColumn
                Private column转 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "backSail"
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
            Me.column名称 = MyBase.Columns("名称")
            Me.column纵 = MyBase.Columns("纵")
            Me.column横 = MyBase.Columns("横")
            Me.column转 = MyBase.Columns("转")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column名称 = New Global.System.Data.DataColumn("名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column名称)
            Me.column纵 = New Global.System.Data.DataColumn("纵", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column纵)
            Me.column横 = New Global.System.Data.DataColumn("横", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column横)
            Me.column转 = New Global.System.Data.DataColumn("转", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column转)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class bookDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private columnname As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "book"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnname = MyBase.Columns("name")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class booklistDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private columnname As Global.System.Data.DataColumn
                Private columnbookID As Global.System.Data.DataColumn
                Private column技能 As Global.System.Data.DataColumn
                Private column材料 As Global.System.Data.DataColumn
                Private column成品 As Global.System.Data.DataColumn
                Private column强化项目 As Global.System.Data.DataColumn
                Private column成品ID As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "booklist"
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
        Public ReadOnly Property bookIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnname = MyBase.Columns("name")
            Me.columnbookID = MyBase.Columns("bookID")
            Me.column技能 = MyBase.Columns("技能")
            Me.column材料 = MyBase.Columns("材料")
            Me.column成品 = MyBase.Columns("成品")
            Me.column强化项目 = MyBase.Columns("强化项目")
            Me.column成品ID = MyBase.Columns("成品ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname)
            Me.columnbookID = New Global.System.Data.DataColumn("bookID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookID)
            Me.column技能 = New Global.System.Data.DataColumn("技能", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column技能)
            Me.column材料 = New Global.System.Data.DataColumn("材料", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料)
            Me.column成品 = New Global.System.Data.DataColumn("成品", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成品)
            Me.column强化项目 = New Global.System.Data.DataColumn("强化项目", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column强化项目)
            Me.column成品ID = New Global.System.Data.DataColumn("成品ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成品ID)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class bookSourceDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private columnbookID As Global.System.Data.DataColumn
                Private column出处 As Global.System.Data.DataColumn
                Private column详细 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "bookSource"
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
            Me.columnbookID = MyBase.Columns("bookID")
            Me.column出处 = MyBase.Columns("出处")
            Me.column详细 = MyBase.Columns("详细")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnbookID = New Global.System.Data.DataColumn("bookID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookID)
            Me.column出处 = New Global.System.Data.DataColumn("出处", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出处)
            Me.column详细 = New Global.System.Data.DataColumn("详细", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column详细)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class cityDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column中文 As Global.System.Data.DataColumn
                Private column繁体 As Global.System.Data.DataColumn
                Private column日文 As Global.System.Data.DataColumn
                Private columnEN As Global.System.Data.DataColumn
                Private column坐标 As Global.System.Data.DataColumn
                Private column偏移X As Global.System.Data.DataColumn
                Private column偏移Y As Global.System.Data.DataColumn
                Private columntype As Global.System.Data.DataColumn
                Private column缩写 As Global.System.Data.DataColumn
                Private column文化圈 As Global.System.Data.DataColumn
                Private column发展度 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "city"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.column中文 = MyBase.Columns("中文")
            Me.column繁体 = MyBase.Columns("繁体")
            Me.column日文 = MyBase.Columns("日文")
            Me.columnEN = MyBase.Columns("EN")
            Me.column坐标 = MyBase.Columns("坐标")
            Me.column偏移X = MyBase.Columns("偏移X")
            Me.column偏移Y = MyBase.Columns("偏移Y")
            Me.columntype = MyBase.Columns("type")
            Me.column缩写 = MyBase.Columns("缩写")
            Me.column文化圈 = MyBase.Columns("文化圈")
            Me.column发展度 = MyBase.Columns("发展度")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column中文 = New Global.System.Data.DataColumn("中文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column中文)
            Me.column繁体 = New Global.System.Data.DataColumn("繁体", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column繁体)
            Me.column日文 = New Global.System.Data.DataColumn("日文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日文)
            Me.columnEN = New Global.System.Data.DataColumn("EN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEN)
            Me.column坐标 = New Global.System.Data.DataColumn("坐标", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column坐标)
            Me.column偏移X = New Global.System.Data.DataColumn("偏移X", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column偏移X)
            Me.column偏移Y = New Global.System.Data.DataColumn("偏移Y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column偏移Y)
            Me.columntype = New Global.System.Data.DataColumn("type", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntype)
            Me.column缩写 = New Global.System.Data.DataColumn("缩写", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column缩写)
            Me.column文化圈 = New Global.System.Data.DataColumn("文化圈", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column文化圈)
            Me.column发展度 = New Global.System.Data.DataColumn("发展度", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column发展度)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class cityGoodsDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private columncityID As Global.System.Data.DataColumn
                Private columncityname As Global.System.Data.DataColumn
                Private columngoodsID As Global.System.Data.DataColumn
                Private column投资 As Global.System.Data.DataColumn
                Private column年代2 As Global.System.Data.DataColumn
                Private column发展 As Global.System.Data.DataColumn
                Private column价格 As Global.System.Data.DataColumn
                Private column购买量 As Global.System.Data.DataColumn
                Private column特产 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "cityGoods"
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
            Me.columncityID = MyBase.Columns("cityID")
            Me.columncityname = MyBase.Columns("cityname")
            Me.columngoodsID = MyBase.Columns("goodsID")
            Me.column投资 = MyBase.Columns("投资")
            Me.column年代2 = MyBase.Columns("年代2")
            Me.column发展 = MyBase.Columns("发展")
            Me.column价格 = MyBase.Columns("价格")
            Me.column购买量 = MyBase.Columns("购买量")
            Me.column特产 = MyBase.Columns("特产")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columncityID = New Global.System.Data.DataColumn("cityID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncityID)
            Me.columncityname = New Global.System.Data.DataColumn("cityname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncityname)
            Me.columngoodsID = New Global.System.Data.DataColumn("goodsID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngoodsID)
            Me.column投资 = New Global.System.Data.DataColumn("投资", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column投资)
            Me.column年代2 = New Global.System.Data.DataColumn("年代2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column年代2)
            Me.column发展 = New Global.System.Data.DataColumn("发展", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column发展)
            Me.column价格 = New Global.System.Data.DataColumn("价格", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column价格)
            Me.column购买量 = New Global.System.Data.DataColumn("购买量", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column购买量)
            Me.column特产 = New Global.System.Data.DataColumn("特产", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column特产)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class cityNPCDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column城市名 As Global.System.Data.DataColumn
                Private columnNPC名 As Global.System.Data.DataColumn
                Private column嗜好 As Global.System.Data.DataColumn
                Private column技能 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "cityNPC"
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
            Me.column城市名 = MyBase.Columns("城市名")
            Me.columnNPC名 = MyBase.Columns("NPC名")
            Me.column嗜好 = MyBase.Columns("嗜好")
            Me.column技能 = MyBase.Columns("技能")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column城市名 = New Global.System.Data.DataColumn("城市名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column城市名)
            Me.columnNPC名 = New Global.System.Data.DataColumn("NPC名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNPC名)
            Me.column嗜好 = New Global.System.Data.DataColumn("嗜好", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column嗜好)
            Me.column技能 = New Global.System.Data.DataColumn("技能", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column技能)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class citytypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column名称 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "citytype"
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
            Me.column名称 = MyBase.Columns("名称")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column名称 = New Global.System.Data.DataColumn("名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column名称)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class countryDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column中文 As Global.System.Data.DataColumn
                Private column繁体 As Global.System.Data.DataColumn
                Private column日文 As Global.System.Data.DataColumn
                Private columnEN As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "country"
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
            Me.column中文 = MyBase.Columns("中文")
            Me.column繁体 = MyBase.Columns("繁体")
            Me.column日文 = MyBase.Columns("日文")
            Me.columnEN = MyBase.Columns("EN")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column中文 = New Global.System.Data.DataColumn("中文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column中文)
            Me.column繁体 = New Global.System.Data.DataColumn("繁体", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column繁体)
            Me.column日文 = New Global.System.Data.DataColumn("日文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日文)
            Me.columnEN = New Global.System.Data.DataColumn("EN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEN)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class disTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column名称 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "disType"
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
            Me.column名称 = MyBase.Columns("名称")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column名称 = New Global.System.Data.DataColumn("名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column名称)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class equipSourceDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private columnequipID As Global.System.Data.DataColumn
                Private column出处 As Global.System.Data.DataColumn
                Private column详细 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "equipSource"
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
            Me.columnequipID = MyBase.Columns("equipID")
            Me.column出处 = MyBase.Columns("出处")
            Me.column详细 = MyBase.Columns("详细")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnequipID = New Global.System.Data.DataColumn("equipID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnequipID)
            Me.column出处 = New Global.System.Data.DataColumn("出处", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出处)
            Me.column详细 = New Global.System.Data.DataColumn("详细", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column详细)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sailDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnid As Global.System.Data.DataColumn
                Private column名称 As Global.System.Data.DataColumn
                Private column纵 As Global.System.Data.DataColumn
                Private column横 As Global.System.Data.DataColumn
                Private column转 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sail"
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
            Me.columnid = MyBase.Columns("id")
            Me.column名称 = MyBase.Columns("名称")
            Me.column纵 = MyBase.Columns("纵")
            Me.column横 = MyBase.Columns("横")
            Me.column转 = MyBase.Columns("转")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.column名称 = New Global.System.Data.DataColumn("名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column名称)
            Me.column纵 = New Global.System.Data.DataColumn("纵", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column纵)
            Me.column横 = New Global.System.Data.DataColumn("横", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column横)
            Me.column转 = New Global.System.Data.DataColumn("转", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column转)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class formulaDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private columnpartID As Global.System.Data.DataColumn
                Private column材料名字1 As Global.System.Data.DataColumn
                Private column材料数量1 As Global.System.Data.DataColumn
                Private column材料名字2 As Global.System.Data.DataColumn
                Private column材料数量2 As Global.System.Data.DataColumn
                Private column材料名字3 As Global.System.Data.DataColumn
                Private column材料数量3 As Global.System.Data.DataColumn
                Private column材料名字4 As Global.System.Data.DataColumn
                Private column材料数量4 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "formula"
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
            Me.columnpartID = MyBase.Columns("partID")
            Me.column材料名字1 = MyBase.Columns("材料名字1")
            Me.column材料数量1 = MyBase.Columns("材料数量1")
            Me.column材料名字2 = MyBase.Columns("材料名字2")
            Me.column材料数量2 = MyBase.Columns("材料数量2")
            Me.column材料名字3 = MyBase.Columns("材料名字3")
            Me.column材料数量3 = MyBase.Columns("材料数量3")
            Me.column材料名字4 = MyBase.Columns("材料名字4")
            Me.column材料数量4 = MyBase.Columns("材料数量4")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnpartID = New Global.System.Data.DataColumn("partID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpartID)
            Me.column材料名字1 = New Global.System.Data.DataColumn("材料名字1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料名字1)
            Me.column材料数量1 = New Global.System.Data.DataColumn("材料数量1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料数量1)
            Me.column材料名字2 = New Global.System.Data.DataColumn("材料名字2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料名字2)
            Me.column材料数量2 = New Global.System.Data.DataColumn("材料数量2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料数量2)
            Me.column材料名字3 = New Global.System.Data.DataColumn("材料名字3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料名字3)
            Me.column材料数量3 = New Global.System.Data.DataColumn("材料数量3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料数量3)
            Me.column材料名字4 = New Global.System.Data.DataColumn("材料名字4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料名字4)
            Me.column材料数量4 = New Global.System.Data.DataColumn("材料数量4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料数量4)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class fsShipDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column船ID As Global.System.Data.DataColumn
                Private column船体 As Global.System.Data.DataColumn
                Private column材质 As Global.System.Data.DataColumn
                Private column投资 As Global.System.Data.DataColumn
                Private column造船R As Global.System.Data.DataColumn
                Private column发展度 As Global.System.Data.DataColumn
                Private column价格 As Global.System.Data.DataColumn
                Private column地点 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "fsShip"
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
            Me.column船ID = MyBase.Columns("船ID")
            Me.column船体 = MyBase.Columns("船体")
            Me.column材质 = MyBase.Columns("材质")
            Me.column投资 = MyBase.Columns("投资")
            Me.column造船R = MyBase.Columns("造船R")
            Me.column发展度 = MyBase.Columns("发展度")
            Me.column价格 = MyBase.Columns("价格")
            Me.column地点 = MyBase.Columns("地点")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column船ID = New Global.System.Data.DataColumn("船ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column船ID)
            Me.column船体 = New Global.System.Data.DataColumn("船体", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column船体)
            Me.column材质 = New Global.System.Data.DataColumn("材质", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材质)
            Me.column投资 = New Global.System.Data.DataColumn("投资", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column投资)
            Me.column造船R = New Global.System.Data.DataColumn("造船R", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column造船R)
            Me.column发展度 = New Global.System.Data.DataColumn("发展度", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column发展度)
            Me.column价格 = New Global.System.Data.DataColumn("价格", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column价格)
            Me.column地点 = New Global.System.Data.DataColumn("地点", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column地点)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class GdataDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column船型 As Global.System.Data.DataColumn
                Private column等级 As Global.System.Data.DataColumn
                Private column耐 As Global.System.Data.DataColumn
                Private column纵 As Global.System.Data.DataColumn
                Private column横 As Global.System.Data.DataColumn
                Private column划 As Global.System.Data.DataColumn
                Private column转 As Global.System.Data.DataColumn
                Private column抗 As Global.System.Data.DataColumn
                Private column甲 As Global.System.Data.DataColumn
                Private column员 As Global.System.Data.DataColumn
                Private column炮 As Global.System.Data.DataColumn
                Private column仓 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Gdata"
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
            Me.column船型 = MyBase.Columns("船型")
            Me.column等级 = MyBase.Columns("等级")
            Me.column耐 = MyBase.Columns("耐")
            Me.column纵 = MyBase.Columns("纵")
            Me.column横 = MyBase.Columns("横")
            Me.column划 = MyBase.Columns("划")
            Me.column转 = MyBase.Columns("转")
            Me.column抗 = MyBase.Columns("抗")
            Me.column甲 = MyBase.Columns("甲")
            Me.column员 = MyBase.Columns("员")
            Me.column炮 = MyBase.Columns("炮")
            Me.column仓 = MyBase.Columns("仓")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column船型 = New Global.System.Data.DataColumn("船型", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column船型)
            Me.column等级 = New Global.System.Data.DataColumn("等级", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column等级)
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
            Me.column员 = New Global.System.Data.DataColumn("员", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column员)
            Me.column炮 = New Global.System.Data.DataColumn("炮", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column炮)
            Me.column仓 = New Global.System.Data.DataColumn("仓", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仓)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class GlimitDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column船型 As Global.System.Data.DataColumn
                Private column耐 As Global.System.Data.DataColumn
                Private column纵 As Global.System.Data.DataColumn
                Private column横 As Global.System.Data.DataColumn
                Private column划 As Global.System.Data.DataColumn
                Private column转 As Global.System.Data.DataColumn
                Private column抗 As Global.System.Data.DataColumn
                Private column甲 As Global.System.Data.DataColumn
                Private column员 As Global.System.Data.DataColumn
                Private column炮 As Global.System.Data.DataColumn
                Private column仓 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Glimit"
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
            Me.column船型 = MyBase.Columns("船型")
            Me.column耐 = MyBase.Columns("耐")
            Me.column纵 = MyBase.Columns("纵")
            Me.column横 = MyBase.Columns("横")
            Me.column划 = MyBase.Columns("划")
            Me.column转 = MyBase.Columns("转")
            Me.column抗 = MyBase.Columns("抗")
            Me.column甲 = MyBase.Columns("甲")
            Me.column员 = MyBase.Columns("员")
            Me.column炮 = MyBase.Columns("炮")
            Me.column仓 = MyBase.Columns("仓")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column船型 = New Global.System.Data.DataColumn("船型", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column船型)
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
            Me.column员 = New Global.System.Data.DataColumn("员", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column员)
            Me.column炮 = New Global.System.Data.DataColumn("炮", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column炮)
            Me.column仓 = New Global.System.Data.DataColumn("仓", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仓)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class GlistDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column名字 As Global.System.Data.DataColumn
                Private column耐 As Global.System.Data.DataColumn
                Private column纵 As Global.System.Data.DataColumn
                Private column横 As Global.System.Data.DataColumn
                Private column划 As Global.System.Data.DataColumn
                Private column转 As Global.System.Data.DataColumn
                Private column抗 As Global.System.Data.DataColumn
                Private column甲 As Global.System.Data.DataColumn
                Private column员 As Global.System.Data.DataColumn
                Private column炮 As Global.System.Data.DataColumn
                Private column仓 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Glist"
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
            Me.column名字 = MyBase.Columns("名字")
            Me.column耐 = MyBase.Columns("耐")
            Me.column纵 = MyBase.Columns("纵")
            Me.column横 = MyBase.Columns("横")
            Me.column划 = MyBase.Columns("划")
            Me.column转 = MyBase.Columns("转")
            Me.column抗 = MyBase.Columns("抗")
            Me.column甲 = MyBase.Columns("甲")
            Me.column员 = MyBase.Columns("员")
            Me.column炮 = MyBase.Columns("炮")
            Me.column仓 = MyBase.Columns("仓")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column名字 = New Global.System.Data.DataColumn("名字", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column名字)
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
            Me.column员 = New Global.System.Data.DataColumn("员", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column员)
            Me.column炮 = New Global.System.Data.DataColumn("炮", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column炮)
            Me.column仓 = New Global.System.Data.DataColumn("仓", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仓)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class goodsDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column中文 As Global.System.Data.DataColumn
                Private column繁体 As Global.System.Data.DataColumn
                Private column日文 As Global.System.Data.DataColumn
                Private columnEN As Global.System.Data.DataColumn
                Private column出处 As Global.System.Data.DataColumn
                Private columntype As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "goods"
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
            Me.column中文 = MyBase.Columns("中文")
            Me.column繁体 = MyBase.Columns("繁体")
            Me.column日文 = MyBase.Columns("日文")
            Me.columnEN = MyBase.Columns("EN")
            Me.column出处 = MyBase.Columns("出处")
            Me.columntype = MyBase.Columns("type")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column中文 = New Global.System.Data.DataColumn("中文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column中文)
            Me.column繁体 = New Global.System.Data.DataColumn("繁体", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column繁体)
            Me.column日文 = New Global.System.Data.DataColumn("日文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日文)
            Me.columnEN = New Global.System.Data.DataColumn("EN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEN)
            Me.column出处 = New Global.System.Data.DataColumn("出处", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出处)
            Me.columntype = New Global.System.Data.DataColumn("type", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntype)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class goodsTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private columnname As Global.System.Data.DataColumn
                Private columntype As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "goodsType"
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
            Me.columnname = MyBase.Columns("name")
            Me.columntype = MyBase.Columns("type")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname)
            Me.columntype = New Global.System.Data.DataColumn("type", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntype)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class hullDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column船体 As Global.System.Data.DataColumn
                Private column耐 As Global.System.Data.DataColumn
                Private column纵 As Global.System.Data.DataColumn
                Private column横 As Global.System.Data.DataColumn
                Private column划 As Global.System.Data.DataColumn
                Private column转 As Global.System.Data.DataColumn
                Private column抗 As Global.System.Data.DataColumn
                Private column甲 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "hull"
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
            Me.column船体 = MyBase.Columns("船体")
            Me.column耐 = MyBase.Columns("耐")
            Me.column纵 = MyBase.Columns("纵")
            Me.column横 = MyBase.Columns("横")
            Me.column划 = MyBase.Columns("划")
            Me.column转 = MyBase.Columns("转")
            Me.column抗 = MyBase.Columns("抗")
            Me.column甲 = MyBase.Columns("甲")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column船体 = New Global.System.Data.DataColumn("船体", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column船体)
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
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class itemsDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column中文 As Global.System.Data.DataColumn
                Private column繁体 As Global.System.Data.DataColumn
                Private column日文 As Global.System.Data.DataColumn
                Private columnEN As Global.System.Data.DataColumn
                Private columntype As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "items"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.column中文 = MyBase.Columns("中文")
            Me.column繁体 = MyBase.Columns("繁体")
            Me.column日文 = MyBase.Columns("日文")
            Me.columnEN = MyBase.Columns("EN")
            Me.columntype = MyBase.Columns("type")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column中文 = New Global.System.Data.DataColumn("中文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column中文)
            Me.column繁体 = New Global.System.Data.DataColumn("繁体", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column繁体)
            Me.column日文 = New Global.System.Data.DataColumn("日文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日文)
            Me.columnEN = New Global.System.Data.DataColumn("EN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEN)
            Me.columntype = New Global.System.Data.DataColumn("type", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntype)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class itemShopDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private columnitemID As Global.System.Data.DataColumn
                Private columntypeID As Global.System.Data.DataColumn
                Private columncityID As Global.System.Data.DataColumn
                Private columncityID2 As Global.System.Data.DataColumn
                Private column发展度 As Global.System.Data.DataColumn
                Private column年代 As Global.System.Data.DataColumn
                Private column说明 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "itemShop"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncityID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cityID2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncityID2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property itemIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnitemID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property typeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntypeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnitemID = MyBase.Columns("itemID")
            Me.columntypeID = MyBase.Columns("typeID")
            Me.columncityID = MyBase.Columns("cityID")
            Me.columncityID2 = MyBase.Columns("cityID2")
            Me.column发展度 = MyBase.Columns("发展度")
            Me.column年代 = MyBase.Columns("年代")
            Me.column说明 = MyBase.Columns("说明")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnitemID = New Global.System.Data.DataColumn("itemID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitemID)
            Me.columntypeID = New Global.System.Data.DataColumn("typeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntypeID)
            Me.columncityID = New Global.System.Data.DataColumn("cityID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncityID)
            Me.columncityID2 = New Global.System.Data.DataColumn("cityID2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncityID2)
            Me.column发展度 = New Global.System.Data.DataColumn("发展度", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column发展度)
            Me.column年代 = New Global.System.Data.DataColumn("年代", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column年代)
            Me.column说明 = New Global.System.Data.DataColumn("说明", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column说明)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class itemTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column中文 As Global.System.Data.DataColumn
                Private column繁体 As Global.System.Data.DataColumn
                Private column日文 As Global.System.Data.DataColumn
                Private columnEN As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "itemType"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.column中文 = MyBase.Columns("中文")
            Me.column繁体 = MyBase.Columns("繁体")
            Me.column日文 = MyBase.Columns("日文")
            Me.columnEN = MyBase.Columns("EN")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column中文 = New Global.System.Data.DataColumn("中文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column中文)
            Me.column繁体 = New Global.System.Data.DataColumn("繁体", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column繁体)
            Me.column日文 = New Global.System.Data.DataColumn("日文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日文)
            Me.columnEN = New Global.System.Data.DataColumn("EN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEN)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class landDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private columncityID As Global.System.Data.DataColumn
                Private columncityID2 As Global.System.Data.DataColumn
                Private column中文 As Global.System.Data.DataColumn
                Private column繁体 As Global.System.Data.DataColumn
                Private column日文 As Global.System.Data.DataColumn
                Private columnEN As Global.System.Data.DataColumn
                Private columnpic1 As Global.System.Data.DataColumn
                Private columnpic2 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "land"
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
        Public ReadOnly Property cityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncityID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cityID2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncityID2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columncityID = MyBase.Columns("cityID")
            Me.columncityID2 = MyBase.Columns("cityID2")
            Me.column中文 = MyBase.Columns("中文")
            Me.column繁体 = MyBase.Columns("繁体")
            Me.column日文 = MyBase.Columns("日文")
            Me.columnEN = MyBase.Columns("EN")
            Me.columnpic1 = MyBase.Columns("pic1")
            Me.columnpic2 = MyBase.Columns("pic2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columncityID = New Global.System.Data.DataColumn("cityID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncityID)
            Me.columncityID2 = New Global.System.Data.DataColumn("cityID2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncityID2)
            Me.column中文 = New Global.System.Data.DataColumn("中文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column中文)
            Me.column繁体 = New Global.System.Data.DataColumn("繁体", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column繁体)
            Me.column日文 = New Global.System.Data.DataColumn("日文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日文)
            Me.columnEN = New Global.System.Data.DataColumn("EN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEN)
            Me.columnpic1 = New Global.System.Data.DataColumn("pic1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpic1)
            Me.columnpic2 = New Global.System.Data.DataColumn("pic2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpic2)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class NCshipDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private columnNO As Global.System.Data.DataColumn
                Private column出处 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NCship"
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
            Me.column出处 = MyBase.Columns("出处")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnNO = New Global.System.Data.DataColumn("NO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO)
            Me.column出处 = New Global.System.Data.DataColumn("出处", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出处)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class NT_buildDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column中文 As Global.System.Data.DataColumn
                Private column有效 As Global.System.Data.DataColumn
                Private column数量 As Global.System.Data.DataColumn
                Private column所需人口 As Global.System.Data.DataColumn
                Private column农业值 As Global.System.Data.DataColumn
                Private column生产值 As Global.System.Data.DataColumn
                Private column技术值 As Global.System.Data.DataColumn
                Private column文明值 As Global.System.Data.DataColumn
                Private column增加人口 As Global.System.Data.DataColumn
                Private column类型 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NT_build"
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
            Me.column中文 = MyBase.Columns("中文")
            Me.column有效 = MyBase.Columns("有效")
            Me.column数量 = MyBase.Columns("数量")
            Me.column所需人口 = MyBase.Columns("所需人口")
            Me.column农业值 = MyBase.Columns("农业值")
            Me.column生产值 = MyBase.Columns("生产值")
            Me.column技术值 = MyBase.Columns("技术值")
            Me.column文明值 = MyBase.Columns("文明值")
            Me.column增加人口 = MyBase.Columns("增加人口")
            Me.column类型 = MyBase.Columns("类型")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column中文 = New Global.System.Data.DataColumn("中文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column中文)
            Me.column有效 = New Global.System.Data.DataColumn("有效", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column有效)
            Me.column数量 = New Global.System.Data.DataColumn("数量", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column数量)
            Me.column所需人口 = New Global.System.Data.DataColumn("所需人口", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column所需人口)
            Me.column农业值 = New Global.System.Data.DataColumn("农业值", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column农业值)
            Me.column生产值 = New Global.System.Data.DataColumn("生产值", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column生产值)
            Me.column技术值 = New Global.System.Data.DataColumn("技术值", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column技术值)
            Me.column文明值 = New Global.System.Data.DataColumn("文明值", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column文明值)
            Me.column增加人口 = New Global.System.Data.DataColumn("增加人口", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column增加人口)
            Me.column类型 = New Global.System.Data.DataColumn("类型", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column类型)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class NT_goodDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private columntype As Global.System.Data.DataColumn
                Private column交易品 As Global.System.Data.DataColumn
                Private column所需人口 As Global.System.Data.DataColumn
                Private column农业值 As Global.System.Data.DataColumn
                Private column生产值 As Global.System.Data.DataColumn
                Private column技术值 As Global.System.Data.DataColumn
                Private column文明值 As Global.System.Data.DataColumn
                Private column星 As Global.System.Data.DataColumn
                Private column分类 As Global.System.Data.DataColumn
                Private columnc1 As Global.System.Data.DataColumn
                Private columnc2 As Global.System.Data.DataColumn
                Private columnc3 As Global.System.Data.DataColumn
                Private columnc4 As Global.System.Data.DataColumn
                Private columnc5 As Global.System.Data.DataColumn
                Private columnc6 As Global.System.Data.DataColumn
                Private columnc7 As Global.System.Data.DataColumn
                Private columnc8 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NT_good"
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
            Me.columntype = MyBase.Columns("type")
            Me.column交易品 = MyBase.Columns("交易品")
            Me.column所需人口 = MyBase.Columns("所需人口")
            Me.column农业值 = MyBase.Columns("农业值")
            Me.column生产值 = MyBase.Columns("生产值")
            Me.column技术值 = MyBase.Columns("技术值")
            Me.column文明值 = MyBase.Columns("文明值")
            Me.column星 = MyBase.Columns("星")
            Me.column分类 = MyBase.Columns("分类")
            Me.columnc1 = MyBase.Columns("c1")
            Me.columnc2 = MyBase.Columns("c2")
            Me.columnc3 = MyBase.Columns("c3")
            Me.columnc4 = MyBase.Columns("c4")
            Me.columnc5 = MyBase.Columns("c5")
            Me.columnc6 = MyBase.Columns("c6")
            Me.columnc7 = MyBase.Columns("c7")
            Me.columnc8 = MyBase.Columns("c8")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columntype = New Global.System.Data.DataColumn("type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntype)
            Me.column交易品 = New Global.System.Data.DataColumn("交易品", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column交易品)
            Me.column所需人口 = New Global.System.Data.DataColumn("所需人口", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column所需人口)
            Me.column农业值 = New Global.System.Data.DataColumn("农业值", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column农业值)
            Me.column生产值 = New Global.System.Data.DataColumn("生产值", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column生产值)
            Me.column技术值 = New Global.System.Data.DataColumn("技术值", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column技术值)
            Me.column文明值 = New Global.System.Data.DataColumn("文明值", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column文明值)
            Me.column星 = New Global.System.Data.DataColumn("星", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column星)
            Me.column分类 = New Global.System.Data.DataColumn("分类", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column分类)
            Me.columnc1 = New Global.System.Data.DataColumn("c1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc1)
            Me.columnc2 = New Global.System.Data.DataColumn("c2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc2)
            Me.columnc3 = New Global.System.Data.DataColumn("c3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc3)
            Me.columnc4 = New Global.System.Data.DataColumn("c4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc4)
            Me.columnc5 = New Global.System.Data.DataColumn("c5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc5)
            Me.columnc6 = New Global.System.Data.DataColumn("c6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc6)
            Me.columnc7 = New Global.System.Data.DataColumn("c7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc7)
            Me.columnc8 = New Global.System.Data.DataColumn("c8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc8)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class origSkillDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column类型 As Global.System.Data.DataColumn
                Private column名称 As Global.System.Data.DataColumn
                Private column耐 As Global.System.Data.DataColumn
                Private column纵 As Global.System.Data.DataColumn
                Private column横 As Global.System.Data.DataColumn
                Private column转 As Global.System.Data.DataColumn
                Private column抗 As Global.System.Data.DataColumn
                Private column甲 As Global.System.Data.DataColumn
                Private column材料名字1 As Global.System.Data.DataColumn
                Private column材料数量1 As Global.System.Data.DataColumn
                Private column材料名字2 As Global.System.Data.DataColumn
                Private column材料数量2 As Global.System.Data.DataColumn
                Private column材料名字3 As Global.System.Data.DataColumn
                Private column材料数量3 As Global.System.Data.DataColumn
                Private column材料名字4 As Global.System.Data.DataColumn
                Private column材料数量4 As Global.System.Data.DataColumn
                Private column专用 As Global.System.Data.DataColumn
                Private column继承 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "origSkill"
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
            Me.column类型 = MyBase.Columns("类型")
            Me.column名称 = MyBase.Columns("名称")
            Me.column耐 = MyBase.Columns("耐")
            Me.column纵 = MyBase.Columns("纵")
            Me.column横 = MyBase.Columns("横")
            Me.column转 = MyBase.Columns("转")
            Me.column抗 = MyBase.Columns("抗")
            Me.column甲 = MyBase.Columns("甲")
            Me.column材料名字1 = MyBase.Columns("材料名字1")
            Me.column材料数量1 = MyBase.Columns("材料数量1")
            Me.column材料名字2 = MyBase.Columns("材料名字2")
            Me.column材料数量2 = MyBase.Columns("材料数量2")
            Me.column材料名字3 = MyBase.Columns("材料名字3")
            Me.column材料数量3 = MyBase.Columns("材料数量3")
            Me.column材料名字4 = MyBase.Columns("材料名字4")
            Me.column材料数量4 = MyBase.Columns("材料数量4")
            Me.column专用 = MyBase.Columns("专用")
            Me.column继承 = MyBase.Columns("继承")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column类型 = New Global.System.Data.DataColumn("类型", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column类型)
            Me.column名称 = New Global.System.Data.DataColumn("名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column名称)
            Me.column耐 = New Global.System.Data.DataColumn("耐", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column耐)
            Me.column纵 = New Global.System.Data.DataColumn("纵", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column纵)
            Me.column横 = New Global.System.Data.DataColumn("横", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column横)
            Me.column转 = New Global.System.Data.DataColumn("转", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column转)
            Me.column抗 = New Global.System.Data.DataColumn("抗", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column抗)
            Me.column甲 = New Global.System.Data.DataColumn("甲", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column甲)
            Me.column材料名字1 = New Global.System.Data.DataColumn("材料名字1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料名字1)
            Me.column材料数量1 = New Global.System.Data.DataColumn("材料数量1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料数量1)
            Me.column材料名字2 = New Global.System.Data.DataColumn("材料名字2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料名字2)
            Me.column材料数量2 = New Global.System.Data.DataColumn("材料数量2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料数量2)
            Me.column材料名字3 = New Global.System.Data.DataColumn("材料名字3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料名字3)
            Me.column材料数量3 = New Global.System.Data.DataColumn("材料数量3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料数量3)
            Me.column材料名字4 = New Global.System.Data.DataColumn("材料名字4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料名字4)
            Me.column材料数量4 = New Global.System.Data.DataColumn("材料数量4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料数量4)
            Me.column专用 = New Global.System.Data.DataColumn("专用", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column专用)
            Me.column继承 = New Global.System.Data.DataColumn("继承", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column继承)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class proLimitDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column大小 As Global.System.Data.DataColumn
                Private column耐 As Global.System.Data.DataColumn
                Private column纵 As Global.System.Data.DataColumn
                Private column横 As Global.System.Data.DataColumn
                Private column划 As Global.System.Data.DataColumn
                Private column转 As Global.System.Data.DataColumn
                Private column抗 As Global.System.Data.DataColumn
                Private column甲 As Global.System.Data.DataColumn
                Private column员 As Global.System.Data.DataColumn
                Private column炮 As Global.System.Data.DataColumn
                Private column仓 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "proLimit"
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
            Me.column大小 = MyBase.Columns("大小")
            Me.column耐 = MyBase.Columns("耐")
            Me.column纵 = MyBase.Columns("纵")
            Me.column横 = MyBase.Columns("横")
            Me.column划 = MyBase.Columns("划")
            Me.column转 = MyBase.Columns("转")
            Me.column抗 = MyBase.Columns("抗")
            Me.column甲 = MyBase.Columns("甲")
            Me.column员 = MyBase.Columns("员")
            Me.column炮 = MyBase.Columns("炮")
            Me.column仓 = MyBase.Columns("仓")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column大小 = New Global.System.Data.DataColumn("大小", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column大小)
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
            Me.column员 = New Global.System.Data.DataColumn("员", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column员)
            Me.column炮 = New Global.System.Data.DataColumn("炮", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column炮)
            Me.column仓 = New Global.System.Data.DataColumn("仓", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仓)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class proListDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column属性 As Global.System.Data.DataColumn
                Private column标准 As Global.System.Data.DataColumn
                Private columnG As Global.System.Data.DataColumn
                Private column强化 As Global.System.Data.DataColumn
                Private column上限 As Global.System.Data.DataColumn
                Private column结果 As Global.System.Data.DataColumn
                Private column惩罚 As Global.System.Data.DataColumn
                Private column修正 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "proList"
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
            Me.column属性 = MyBase.Columns("属性")
            Me.column标准 = MyBase.Columns("标准")
            Me.columnG = MyBase.Columns("G")
            Me.column强化 = MyBase.Columns("强化")
            Me.column上限 = MyBase.Columns("上限")
            Me.column结果 = MyBase.Columns("结果")
            Me.column惩罚 = MyBase.Columns("惩罚")
            Me.column修正 = MyBase.Columns("修正")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column属性 = New Global.System.Data.DataColumn("属性", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column属性)
            Me.column标准 = New Global.System.Data.DataColumn("标准", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column标准)
            Me.columnG = New Global.System.Data.DataColumn("G", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG)
            Me.column强化 = New Global.System.Data.DataColumn("强化", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column强化)
            Me.column上限 = New Global.System.Data.DataColumn("上限", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column上限)
            Me.column结果 = New Global.System.Data.DataColumn("结果", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column结果)
            Me.column惩罚 = New Global.System.Data.DataColumn("惩罚", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column惩罚)
            Me.column修正 = New Global.System.Data.DataColumn("修正", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column修正)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class regionDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column文化圈 As Global.System.Data.DataColumn
                Private column城市 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "region"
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
            Me.column文化圈 = MyBase.Columns("文化圈")
            Me.column城市 = MyBase.Columns("城市")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column文化圈 = New Global.System.Data.DataColumn("文化圈", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column文化圈)
            Me.column城市 = New Global.System.Data.DataColumn("城市", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column城市)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class seaAreaDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column中文 As Global.System.Data.DataColumn
                Private column繁体 As Global.System.Data.DataColumn
                Private column日文 As Global.System.Data.DataColumn
                Private columnEN As Global.System.Data.DataColumn
                Private column坐标 As Global.System.Data.DataColumn
                Private column夏风 As Global.System.Data.DataColumn
                Private column冬风 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "seaArea"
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
            Me.column中文 = MyBase.Columns("中文")
            Me.column繁体 = MyBase.Columns("繁体")
            Me.column日文 = MyBase.Columns("日文")
            Me.columnEN = MyBase.Columns("EN")
            Me.column坐标 = MyBase.Columns("坐标")
            Me.column夏风 = MyBase.Columns("夏风")
            Me.column冬风 = MyBase.Columns("冬风")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column中文 = New Global.System.Data.DataColumn("中文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column中文)
            Me.column繁体 = New Global.System.Data.DataColumn("繁体", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column繁体)
            Me.column日文 = New Global.System.Data.DataColumn("日文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日文)
            Me.columnEN = New Global.System.Data.DataColumn("EN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEN)
            Me.column坐标 = New Global.System.Data.DataColumn("坐标", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column坐标)
            Me.column夏风 = New Global.System.Data.DataColumn("夏风", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column夏风)
            Me.column冬风 = New Global.System.Data.DataColumn("冬风", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column冬风)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class workDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column分类 As Global.System.Data.DataColumn
                Private column中文 As Global.System.Data.DataColumn
                Private column冒 As Global.System.Data.DataColumn
                Private column商 As Global.System.Data.DataColumn
                Private column战 As Global.System.Data.DataColumn
                Private column合 As Global.System.Data.DataColumn
                Private column专业 As Global.System.Data.DataColumn
                Private column优待 As Global.System.Data.DataColumn
                Private column转职道具 As Global.System.Data.DataColumn
                Private column任务1 As Global.System.Data.DataColumn
                Private column任务2 As Global.System.Data.DataColumn
                Private column费用 As Global.System.Data.DataColumn
                Private column其他 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "work"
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
            Me.column分类 = MyBase.Columns("分类")
            Me.column中文 = MyBase.Columns("中文")
            Me.column冒 = MyBase.Columns("冒")
            Me.column商 = MyBase.Columns("商")
            Me.column战 = MyBase.Columns("战")
            Me.column合 = MyBase.Columns("合")
            Me.column专业 = MyBase.Columns("专业")
            Me.column优待 = MyBase.Columns("优待")
            Me.column转职道具 = MyBase.Columns("转职道具")
            Me.column任务1 = MyBase.Columns("任务1")
            Me.column任务2 = MyBase.Columns("任务2")
            Me.column费用 = MyBase.Columns("费用")
            Me.column其他 = MyBase.Columns("其他")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column分类 = New Global.System.Data.DataColumn("分类", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column分类)
            Me.column中文 = New Global.System.Data.DataColumn("中文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column中文)
            Me.column冒 = New Global.System.Data.DataColumn("冒", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column冒)
            Me.column商 = New Global.System.Data.DataColumn("商", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商)
            Me.column战 = New Global.System.Data.DataColumn("战", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column战)
            Me.column合 = New Global.System.Data.DataColumn("合", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column合)
            Me.column专业 = New Global.System.Data.DataColumn("专业", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column专业)
            Me.column优待 = New Global.System.Data.DataColumn("优待", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column优待)
            Me.column转职道具 = New Global.System.Data.DataColumn("转职道具", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column转职道具)
            Me.column任务1 = New Global.System.Data.DataColumn("任务1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column任务1)
            Me.column任务2 = New Global.System.Data.DataColumn("任务2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column任务2)
            Me.column费用 = New Global.System.Data.DataColumn("费用", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column费用)
            Me.column其他 = New Global.System.Data.DataColumn("其他", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column其他)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class shipSkillDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column船ID As Global.System.Data.DataColumn
                Private column技能 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "shipSkill"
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
            Me.column船ID = MyBase.Columns("船ID")
            Me.column技能 = MyBase.Columns("技能")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column船ID = New Global.System.Data.DataColumn("船ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column船ID)
            Me.column技能 = New Global.System.Data.DataColumn("技能", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column技能)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class shipTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column船型 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "shipType"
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
            Me.column船型 = MyBase.Columns("船型")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column船型 = New Global.System.Data.DataColumn("船型", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column船型)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class skillDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column名称 As Global.System.Data.DataColumn
                Private column说明 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "skill"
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
            Me.column名称 = MyBase.Columns("名称")
            Me.column说明 = MyBase.Columns("说明")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column名称 = New Global.System.Data.DataColumn("名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column名称)
            Me.column说明 = New Global.System.Data.DataColumn("说明", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column说明)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class booklist_查询DataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnbookID As Global.System.Data.DataColumn
                Private columnbook_name As Global.System.Data.DataColumn
                Private columnbooklist_name As Global.System.Data.DataColumn
                Private column技能 As Global.System.Data.DataColumn
                Private column材料 As Global.System.Data.DataColumn
                Private column成品 As Global.System.Data.DataColumn
                Private column强化项目 As Global.System.Data.DataColumn
                Private column成品ID As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "booklist 查询"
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
            Me.columnbookID = MyBase.Columns("bookID")
            Me.columnbook_name = MyBase.Columns("book_name")
            Me.columnbooklist_name = MyBase.Columns("booklist_name")
            Me.column技能 = MyBase.Columns("技能")
            Me.column材料 = MyBase.Columns("材料")
            Me.column成品 = MyBase.Columns("成品")
            Me.column强化项目 = MyBase.Columns("强化项目")
            Me.column成品ID = MyBase.Columns("成品ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnbookID = New Global.System.Data.DataColumn("bookID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookID)
            Me.columnbook_name = New Global.System.Data.DataColumn("book_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbook_name)
            Me.columnbooklist_name = New Global.System.Data.DataColumn("booklist_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbooklist_name)
            Me.column技能 = New Global.System.Data.DataColumn("技能", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column技能)
            Me.column材料 = New Global.System.Data.DataColumn("材料", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料)
            Me.column成品 = New Global.System.Data.DataColumn("成品", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成品)
            Me.column强化项目 = New Global.System.Data.DataColumn("强化项目", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column强化项目)
            Me.column成品ID = New Global.System.Data.DataColumn("成品ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成品ID)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class Land_查询DataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column中文 As Global.System.Data.DataColumn
                Private column繁体 As Global.System.Data.DataColumn
                Private column日文 As Global.System.Data.DataColumn
                Private columnEN As Global.System.Data.DataColumn
                Private columnpic1 As Global.System.Data.DataColumn
                Private columnpic2 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Land 查询"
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
            Me.column中文 = MyBase.Columns("中文")
            Me.column繁体 = MyBase.Columns("繁体")
            Me.column日文 = MyBase.Columns("日文")
            Me.columnEN = MyBase.Columns("EN")
            Me.columnpic1 = MyBase.Columns("pic1")
            Me.columnpic2 = MyBase.Columns("pic2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column中文 = New Global.System.Data.DataColumn("中文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column中文)
            Me.column繁体 = New Global.System.Data.DataColumn("繁体", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column繁体)
            Me.column日文 = New Global.System.Data.DataColumn("日文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日文)
            Me.columnEN = New Global.System.Data.DataColumn("EN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEN)
            Me.columnpic1 = New Global.System.Data.DataColumn("pic1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpic1)
            Me.columnpic2 = New Global.System.Data.DataColumn("pic2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpic2)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class hull查询DataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private column船体 As Global.System.Data.DataColumn
                Private column中文 As Global.System.Data.DataColumn
                Private column繁体 As Global.System.Data.DataColumn
                Private column日文 As Global.System.Data.DataColumn
                Private columnEN As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "hull查询"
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
            Me.column船体 = MyBase.Columns("船体")
            Me.column中文 = MyBase.Columns("中文")
            Me.column繁体 = MyBase.Columns("繁体")
            Me.column日文 = MyBase.Columns("日文")
            Me.columnEN = MyBase.Columns("EN")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.column船体 = New Global.System.Data.DataColumn("船体", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column船体)
            Me.column中文 = New Global.System.Data.DataColumn("中文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column中文)
            Me.column繁体 = New Global.System.Data.DataColumn("繁体", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column繁体)
            Me.column日文 = New Global.System.Data.DataColumn("日文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日文)
            Me.columnEN = New Global.System.Data.DataColumn("EN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEN)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class itemShop_查询DataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnitems_中文 As Global.System.Data.DataColumn
                Private columnitems_繁体 As Global.System.Data.DataColumn
                Private columnitems_日文 As Global.System.Data.DataColumn
                Private columnitems_EN As Global.System.Data.DataColumn
                Private columnitemType_中文 As Global.System.Data.DataColumn
                Private columnitemType_繁体 As Global.System.Data.DataColumn
                Private columnitemType_日文 As Global.System.Data.DataColumn
                Private columnitemType_EN As Global.System.Data.DataColumn
                Private columncity_中文 As Global.System.Data.DataColumn
                Private columncity_繁体 As Global.System.Data.DataColumn
                Private columncity_日文 As Global.System.Data.DataColumn
                Private columncity_EN As Global.System.Data.DataColumn
                Private column发展度 As Global.System.Data.DataColumn
                Private column年代 As Global.System.Data.DataColumn
                Private column说明 As Global.System.Data.DataColumn
                Private columncityID As Global.System.Data.DataColumn
                Private columntype As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "itemShop 查询"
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
            Me.columnitems_中文 = MyBase.Columns("items_中文")
            Me.columnitems_繁体 = MyBase.Columns("items_繁体")
            Me.columnitems_日文 = MyBase.Columns("items_日文")
            Me.columnitems_EN = MyBase.Columns("items_EN")
            Me.columnitemType_中文 = MyBase.Columns("itemType_中文")
            Me.columnitemType_繁体 = MyBase.Columns("itemType_繁体")
            Me.columnitemType_日文 = MyBase.Columns("itemType_日文")
            Me.columnitemType_EN = MyBase.Columns("itemType_EN")
            Me.columncity_中文 = MyBase.Columns("city_中文")
            Me.columncity_繁体 = MyBase.Columns("city_繁体")
            Me.columncity_日文 = MyBase.Columns("city_日文")
            Me.columncity_EN = MyBase.Columns("city_EN")
            Me.column发展度 = MyBase.Columns("发展度")
            Me.column年代 = MyBase.Columns("年代")
            Me.column说明 = MyBase.Columns("说明")
            Me.columncityID = MyBase.Columns("cityID")
            Me.columntype = MyBase.Columns("type")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnitems_中文 = New Global.System.Data.DataColumn("items_中文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitems_中文)
            Me.columnitems_繁体 = New Global.System.Data.DataColumn("items_繁体", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitems_繁体)
            Me.columnitems_日文 = New Global.System.Data.DataColumn("items_日文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitems_日文)
            Me.columnitems_EN = New Global.System.Data.DataColumn("items_EN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitems_EN)
            Me.columnitemType_中文 = New Global.System.Data.DataColumn("itemType_中文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitemType_中文)
            Me.columnitemType_繁体 = New Global.System.Data.DataColumn("itemType_繁体", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitemType_繁体)
            Me.columnitemType_日文 = New Global.System.Data.DataColumn("itemType_日文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitemType_日文)
            Me.columnitemType_EN = New Global.System.Data.DataColumn("itemType_EN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitemType_EN)
            Me.columncity_中文 = New Global.System.Data.DataColumn("city_中文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_中文)
            Me.columncity_繁体 = New Global.System.Data.DataColumn("city_繁体", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_繁体)
            Me.columncity_日文 = New Global.System.Data.DataColumn("city_日文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_日文)
            Me.columncity_EN = New Global.System.Data.DataColumn("city_EN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_EN)
            Me.column发展度 = New Global.System.Data.DataColumn("发展度", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column发展度)
            Me.column年代 = New Global.System.Data.DataColumn("年代", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column年代)
            Me.column说明 = New Global.System.Data.DataColumn("说明", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column说明)
            Me.columncityID = New Global.System.Data.DataColumn("cityID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncityID)
            Me.columntype = New Global.System.Data.DataColumn("type", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntype)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class partFormulaDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private columnpartID As Global.System.Data.DataColumn
                Private column材料 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "partFormula"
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
            Me.columnpartID = MyBase.Columns("partID")
            Me.column材料 = MyBase.Columns("材料")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnpartID = New Global.System.Data.DataColumn("partID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpartID)
            Me.column材料 = New Global.System.Data.DataColumn("材料", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column材料)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class proLimit2DataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column大小 As Global.System.Data.DataColumn
                Private column耐 As Global.System.Data.DataColumn
                Private column纵 As Global.System.Data.DataColumn
                Private column横 As Global.System.Data.DataColumn
                Private column划 As Global.System.Data.DataColumn
                Private column转 As Global.System.Data.DataColumn
                Private column抗 As Global.System.Data.DataColumn
                Private column甲 As Global.System.Data.DataColumn
                Private column员 As Global.System.Data.DataColumn
                Private column炮 As Global.System.Data.DataColumn
                Private column仓 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "proLimit2"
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
            Me.column大小 = MyBase.Columns("大小")
            Me.column耐 = MyBase.Columns("耐")
            Me.column纵 = MyBase.Columns("纵")
            Me.column横 = MyBase.Columns("横")
            Me.column划 = MyBase.Columns("划")
            Me.column转 = MyBase.Columns("转")
            Me.column抗 = MyBase.Columns("抗")
            Me.column甲 = MyBase.Columns("甲")
            Me.column员 = MyBase.Columns("员")
            Me.column炮 = MyBase.Columns("炮")
            Me.column仓 = MyBase.Columns("仓")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column大小 = New Global.System.Data.DataColumn("大小", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column大小)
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
            Me.column员 = New Global.System.Data.DataColumn("员", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column员)
            Me.column炮 = New Global.System.Data.DataColumn("炮", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column炮)
            Me.column仓 = New Global.System.Data.DataColumn("仓", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仓)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class uperDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private columnpic As Global.System.Data.DataColumn
                Private column服务器 As Global.System.Data.DataColumn
                Private column玩家 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "uper"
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
            Me.columnpic = MyBase.Columns("pic")
            Me.column服务器 = MyBase.Columns("服务器")
            Me.column玩家 = MyBase.Columns("玩家")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnpic = New Global.System.Data.DataColumn("pic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpic)
            Me.column服务器 = New Global.System.Data.DataColumn("服务器", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column服务器)
            Me.column玩家 = New Global.System.Data.DataColumn("玩家", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column玩家)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class partDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column中文 As Global.System.Data.DataColumn
                Private column繁体 As Global.System.Data.DataColumn
                Private column日文 As Global.System.Data.DataColumn
                Private columnEN As Global.System.Data.DataColumn
                Private column分类 As Global.System.Data.DataColumn
                Private column部位1 As Global.System.Data.DataColumn
                Private column部位2 As Global.System.Data.DataColumn
                Private column部位3 As Global.System.Data.DataColumn
                Private column下限1 As Global.System.Data.DataColumn
                Private column下限2 As Global.System.Data.DataColumn
                Private column下限3 As Global.System.Data.DataColumn
                Private column上限1 As Global.System.Data.DataColumn
                Private column上限2 As Global.System.Data.DataColumn
                Private column上限3 As Global.System.Data.DataColumn
                Private column图 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "part"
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
            Me.column中文 = MyBase.Columns("中文")
            Me.column繁体 = MyBase.Columns("繁体")
            Me.column日文 = MyBase.Columns("日文")
            Me.columnEN = MyBase.Columns("EN")
            Me.column分类 = MyBase.Columns("分类")
            Me.column部位1 = MyBase.Columns("部位1")
            Me.column部位2 = MyBase.Columns("部位2")
            Me.column部位3 = MyBase.Columns("部位3")
            Me.column下限1 = MyBase.Columns("下限1")
            Me.column下限2 = MyBase.Columns("下限2")
            Me.column下限3 = MyBase.Columns("下限3")
            Me.column上限1 = MyBase.Columns("上限1")
            Me.column上限2 = MyBase.Columns("上限2")
            Me.column上限3 = MyBase.Columns("上限3")
            Me.column图 = MyBase.Columns("图")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column中文 = New Global.System.Data.DataColumn("中文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column中文)
            Me.column繁体 = New Global.System.Data.DataColumn("繁体", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column繁体)
            Me.column日文 = New Global.System.Data.DataColumn("日文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日文)
            Me.columnEN = New Global.System.Data.DataColumn("EN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEN)
            Me.column分类 = New Global.System.Data.DataColumn("分类", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column分类)
            Me.column部位1 = New Global.System.Data.DataColumn("部位1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column部位1)
            Me.column部位2 = New Global.System.Data.DataColumn("部位2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column部位2)
            Me.column部位3 = New Global.System.Data.DataColumn("部位3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column部位3)
            Me.column下限1 = New Global.System.Data.DataColumn("下限1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column下限1)
            Me.column下限2 = New Global.System.Data.DataColumn("下限2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column下限2)
            Me.column下限3 = New Global.System.Data.DataColumn("下限3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column下限3)
            Me.column上限1 = New Global.System.Data.DataColumn("上限1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column上限1)
            Me.column上限2 = New Global.System.Data.DataColumn("上限2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column上限2)
            Me.column上限3 = New Global.System.Data.DataColumn("上限3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column上限3)
            Me.column图 = New Global.System.Data.DataColumn("图", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column图)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class m_astronomyDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private columnX As Global.System.Data.DataColumn
                Private columnY As Global.System.Data.DataColumn
                Private columnshiftX As Global.System.Data.DataColumn
                Private columnshiftY As Global.System.Data.DataColumn
                Private columnname1 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "m_astronomy"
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
            Me.columnX = MyBase.Columns("X")
            Me.columnY = MyBase.Columns("Y")
            Me.columnshiftX = MyBase.Columns("shiftX")
            Me.columnshiftY = MyBase.Columns("shiftY")
            Me.columnname1 = MyBase.Columns("name1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnX = New Global.System.Data.DataColumn("X", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnX)
            Me.columnY = New Global.System.Data.DataColumn("Y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnY)
            Me.columnshiftX = New Global.System.Data.DataColumn("shiftX", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshiftX)
            Me.columnshiftY = New Global.System.Data.DataColumn("shiftY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshiftY)
            Me.columnname1 = New Global.System.Data.DataColumn("name1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname1)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class m_fishingDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private columnX As Global.System.Data.DataColumn
                Private columnY As Global.System.Data.DataColumn
                Private columnshiftX As Global.System.Data.DataColumn
                Private columnshiftY As Global.System.Data.DataColumn
                Private columnname1 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "m_fishing"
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
            Me.columnX = MyBase.Columns("X")
            Me.columnY = MyBase.Columns("Y")
            Me.columnshiftX = MyBase.Columns("shiftX")
            Me.columnshiftY = MyBase.Columns("shiftY")
            Me.columnname1 = MyBase.Columns("name1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnX = New Global.System.Data.DataColumn("X", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnX)
            Me.columnY = New Global.System.Data.DataColumn("Y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnY)
            Me.columnshiftX = New Global.System.Data.DataColumn("shiftX", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshiftX)
            Me.columnshiftY = New Global.System.Data.DataColumn("shiftY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshiftY)
            Me.columnname1 = New Global.System.Data.DataColumn("name1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname1)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class m_researchDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private columnX As Global.System.Data.DataColumn
                Private columnY As Global.System.Data.DataColumn
                Private columnshiftX As Global.System.Data.DataColumn
                Private columnshiftY As Global.System.Data.DataColumn
                Private columnname1 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "m_research"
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
            Me.columnX = MyBase.Columns("X")
            Me.columnY = MyBase.Columns("Y")
            Me.columnshiftX = MyBase.Columns("shiftX")
            Me.columnshiftY = MyBase.Columns("shiftY")
            Me.columnname1 = MyBase.Columns("name1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnX = New Global.System.Data.DataColumn("X", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnX)
            Me.columnY = New Global.System.Data.DataColumn("Y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnY)
            Me.columnshiftX = New Global.System.Data.DataColumn("shiftX", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshiftX)
            Me.columnshiftY = New Global.System.Data.DataColumn("shiftY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshiftY)
            Me.columnname1 = New Global.System.Data.DataColumn("name1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname1)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class m_salvageDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private columnX As Global.System.Data.DataColumn
                Private columnY As Global.System.Data.DataColumn
                Private columnshiftX As Global.System.Data.DataColumn
                Private columnshiftY As Global.System.Data.DataColumn
                Private columnname1 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "m_salvage"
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
            Me.columnX = MyBase.Columns("X")
            Me.columnY = MyBase.Columns("Y")
            Me.columnshiftX = MyBase.Columns("shiftX")
            Me.columnshiftY = MyBase.Columns("shiftY")
            Me.columnname1 = MyBase.Columns("name1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnX = New Global.System.Data.DataColumn("X", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnX)
            Me.columnY = New Global.System.Data.DataColumn("Y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnY)
            Me.columnshiftX = New Global.System.Data.DataColumn("shiftX", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshiftX)
            Me.columnshiftY = New Global.System.Data.DataColumn("shiftY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshiftY)
            Me.columnname1 = New Global.System.Data.DataColumn("name1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname1)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class m_weatherDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private columnX As Global.System.Data.DataColumn
                Private columnY As Global.System.Data.DataColumn
                Private columnshiftX As Global.System.Data.DataColumn
                Private columnshiftY As Global.System.Data.DataColumn
                Private columnname1 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "m_weather"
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
            Me.columnX = MyBase.Columns("X")
            Me.columnY = MyBase.Columns("Y")
            Me.columnshiftX = MyBase.Columns("shiftX")
            Me.columnshiftY = MyBase.Columns("shiftY")
            Me.columnname1 = MyBase.Columns("name1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnX = New Global.System.Data.DataColumn("X", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnX)
            Me.columnY = New Global.System.Data.DataColumn("Y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnY)
            Me.columnshiftX = New Global.System.Data.DataColumn("shiftX", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshiftX)
            Me.columnshiftY = New Global.System.Data.DataColumn("shiftY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshiftY)
            Me.columnname1 = New Global.System.Data.DataColumn("name1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname1)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class colorDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private columnR As Global.System.Data.DataColumn
                Private columnG As Global.System.Data.DataColumn
                Private columnB As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "color"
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
            Me.columnR = MyBase.Columns("R")
            Me.columnG = MyBase.Columns("G")
            Me.columnB = MyBase.Columns("B")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnR = New Global.System.Data.DataColumn("R", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR)
            Me.columnG = New Global.System.Data.DataColumn("G", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG)
            Me.columnB = New Global.System.Data.DataColumn("B", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class mapDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnNO As Global.System.Data.DataColumn
                Private column名称 As Global.System.Data.DataColumn
                Private column出处 As Global.System.Data.DataColumn
                Private column所需技能 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "map"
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
            Me.columnNO = MyBase.Columns("NO")
            Me.column名称 = MyBase.Columns("名称")
            Me.column出处 = MyBase.Columns("出处")
            Me.column所需技能 = MyBase.Columns("所需技能")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNO = New Global.System.Data.DataColumn("NO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO)
            Me.column名称 = New Global.System.Data.DataColumn("名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column名称)
            Me.column出处 = New Global.System.Data.DataColumn("出处", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出处)
            Me.column所需技能 = New Global.System.Data.DataColumn("所需技能", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column所需技能)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class petskillDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column宠物ID As Global.System.Data.DataColumn
                Private column技能ID As Global.System.Data.DataColumn
                Private column技能名 As Global.System.Data.DataColumn
                Private column驯养等级 As Global.System.Data.DataColumn
                Private column亲密度 As Global.System.Data.DataColumn
                Private column中文 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "petskill"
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
            Me.column宠物ID = MyBase.Columns("宠物ID")
            Me.column技能ID = MyBase.Columns("技能ID")
            Me.column技能名 = MyBase.Columns("技能名")
            Me.column驯养等级 = MyBase.Columns("驯养等级")
            Me.column亲密度 = MyBase.Columns("亲密度")
            Me.column中文 = MyBase.Columns("中文")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column宠物ID = New Global.System.Data.DataColumn("宠物ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column宠物ID)
            Me.column技能ID = New Global.System.Data.DataColumn("技能ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column技能ID)
            Me.column技能名 = New Global.System.Data.DataColumn("技能名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column技能名)
            Me.column驯养等级 = New Global.System.Data.DataColumn("驯养等级", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column驯养等级)
            Me.column亲密度 = New Global.System.Data.DataColumn("亲密度", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column亲密度)
            Me.column中文 = New Global.System.Data.DataColumn("中文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column中文)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class petDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column中文 As Global.System.Data.DataColumn
                Private column可能颜色 As Global.System.Data.DataColumn
                Private column任务 As Global.System.Data.DataColumn
                Private column公寓等级 As Global.System.Data.DataColumn
                Private column普通饲料 As Global.System.Data.DataColumn
                Private column喜爱饲料 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pet"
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
            Me.column中文 = MyBase.Columns("中文")
            Me.column可能颜色 = MyBase.Columns("可能颜色")
            Me.column任务 = MyBase.Columns("任务")
            Me.column公寓等级 = MyBase.Columns("公寓等级")
            Me.column普通饲料 = MyBase.Columns("普通饲料")
            Me.column喜爱饲料 = MyBase.Columns("喜爱饲料")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column中文 = New Global.System.Data.DataColumn("中文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column中文)
            Me.column可能颜色 = New Global.System.Data.DataColumn("可能颜色", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column可能颜色)
            Me.column任务 = New Global.System.Data.DataColumn("任务", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column任务)
            Me.column公寓等级 = New Global.System.Data.DataColumn("公寓等级", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column公寓等级)
            Me.column普通饲料 = New Global.System.Data.DataColumn("普通饲料", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column普通饲料)
            Me.column喜爱饲料 = New Global.System.Data.DataColumn("喜爱饲料", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column喜爱饲料)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class crewEquipDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column中文 As Global.System.Data.DataColumn
                Private column繁体 As Global.System.Data.DataColumn
                Private column日文 As Global.System.Data.DataColumn
                Private columnEN As Global.System.Data.DataColumn
                Private column分类 As Global.System.Data.DataColumn
                Private column横帆 As Global.System.Data.DataColumn
                Private column纵帆 As Global.System.Data.DataColumn
                Private column转向 As Global.System.Data.DataColumn
                Private column抗浪 As Global.System.Data.DataColumn
                Private column装甲 As Global.System.Data.DataColumn
                Private column耐久度 As Global.System.Data.DataColumn
                Private column所需技能 As Global.System.Data.DataColumn
                Private column类型1 As Global.System.Data.DataColumn
                Private columnCOST值1 As Global.System.Data.DataColumn
                Private column类型2 As Global.System.Data.DataColumn
                Private columnCOST值2 As Global.System.Data.DataColumn
                Private column类型3 As Global.System.Data.DataColumn
                Private columnCOST值3 As Global.System.Data.DataColumn
                Private column说明 As Global.System.Data.DataColumn
                Private column效果 As Global.System.Data.DataColumn
                Private column来源 As Global.System.Data.DataColumn
                Private column有效性 As Global.System.Data.DataColumn
                Private columncrewTypeID As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "crewEquip"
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
        Public ReadOnly Property crewTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncrewTypeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.column中文 = MyBase.Columns("中文")
            Me.column繁体 = MyBase.Columns("繁体")
            Me.column日文 = MyBase.Columns("日文")
            Me.columnEN = MyBase.Columns("EN")
            Me.column分类 = MyBase.Columns("分类")
            Me.column横帆 = MyBase.Columns("横帆")
            Me.column纵帆 = MyBase.Columns("纵帆")
            Me.column转向 = MyBase.Columns("转向")
            Me.column抗浪 = MyBase.Columns("抗浪")
            Me.column装甲 = MyBase.Columns("装甲")
            Me.column耐久度 = MyBase.Columns("耐久度")
            Me.column所需技能 = MyBase.Columns("所需技能")
            Me.column类型1 = MyBase.Columns("类型1")
            Me.columnCOST值1 = MyBase.Columns("COST值1")
            Me.column类型2 = MyBase.Columns("类型2")
            Me.columnCOST值2 = MyBase.Columns("COST值2")
            Me.column类型3 = MyBase.Columns("类型3")
            Me.columnCOST值3 = MyBase.Columns("COST值3")
            Me.column说明 = MyBase.Columns("说明")
            Me.column效果 = MyBase.Columns("效果")
            Me.column来源 = MyBase.Columns("来源")
            Me.column有效性 = MyBase.Columns("有效性")
            Me.columncrewTypeID = MyBase.Columns("crewTypeID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column中文 = New Global.System.Data.DataColumn("中文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column中文)
            Me.column繁体 = New Global.System.Data.DataColumn("繁体", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column繁体)
            Me.column日文 = New Global.System.Data.DataColumn("日文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日文)
            Me.columnEN = New Global.System.Data.DataColumn("EN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEN)
            Me.column分类 = New Global.System.Data.DataColumn("分类", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column分类)
            Me.column横帆 = New Global.System.Data.DataColumn("横帆", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column横帆)
            Me.column纵帆 = New Global.System.Data.DataColumn("纵帆", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column纵帆)
            Me.column转向 = New Global.System.Data.DataColumn("转向", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column转向)
            Me.column抗浪 = New Global.System.Data.DataColumn("抗浪", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column抗浪)
            Me.column装甲 = New Global.System.Data.DataColumn("装甲", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column装甲)
            Me.column耐久度 = New Global.System.Data.DataColumn("耐久度", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column耐久度)
            Me.column所需技能 = New Global.System.Data.DataColumn("所需技能", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column所需技能)
            Me.column类型1 = New Global.System.Data.DataColumn("类型1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column类型1)
            Me.columnCOST值1 = New Global.System.Data.DataColumn("COST值1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOST值1)
            Me.column类型2 = New Global.System.Data.DataColumn("类型2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column类型2)
            Me.columnCOST值2 = New Global.System.Data.DataColumn("COST值2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOST值2)
            Me.column类型3 = New Global.System.Data.DataColumn("类型3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column类型3)
            Me.columnCOST值3 = New Global.System.Data.DataColumn("COST值3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOST值3)
            Me.column说明 = New Global.System.Data.DataColumn("说明", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column说明)
            Me.column效果 = New Global.System.Data.DataColumn("效果", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column效果)
            Me.column来源 = New Global.System.Data.DataColumn("来源", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column来源)
            Me.column有效性 = New Global.System.Data.DataColumn("有效性", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column有效性)
            Me.columncrewTypeID = New Global.System.Data.DataColumn("crewTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncrewTypeID)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class crewTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column名称 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "crewType"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.column名称 = MyBase.Columns("名称")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column名称 = New Global.System.Data.DataColumn("名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column名称)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class starSurveyDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column星座ID As Global.System.Data.DataColumn
                Private column调查类型 As Global.System.Data.DataColumn
                Private column调查内容 As Global.System.Data.DataColumn
                Private column完成度 As Global.System.Data.DataColumn
                Private column关联地图或任务 As Global.System.Data.DataColumn
                Private column备注 As Global.System.Data.DataColumn
                Private column出处 As Global.System.Data.DataColumn
                Private column地图发现物 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "starSurvey"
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
            Me.column星座ID = MyBase.Columns("星座ID")
            Me.column调查类型 = MyBase.Columns("调查类型")
            Me.column调查内容 = MyBase.Columns("调查内容")
            Me.column完成度 = MyBase.Columns("完成度")
            Me.column关联地图或任务 = MyBase.Columns("关联地图或任务")
            Me.column备注 = MyBase.Columns("备注")
            Me.column出处 = MyBase.Columns("出处")
            Me.column地图发现物 = MyBase.Columns("地图发现物")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column星座ID = New Global.System.Data.DataColumn("星座ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column星座ID)
            Me.column调查类型 = New Global.System.Data.DataColumn("调查类型", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column调查类型)
            Me.column调查内容 = New Global.System.Data.DataColumn("调查内容", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column调查内容)
            Me.column完成度 = New Global.System.Data.DataColumn("完成度", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column完成度)
            Me.column关联地图或任务 = New Global.System.Data.DataColumn("关联地图或任务", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column关联地图或任务)
            Me.column备注 = New Global.System.Data.DataColumn("备注", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column备注)
            Me.column出处 = New Global.System.Data.DataColumn("出处", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出处)
            Me.column地图发现物 = New Global.System.Data.DataColumn("地图发现物", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column地图发现物)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class discoveryDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnNO As Global.System.Data.DataColumn
                Private column中文 As Global.System.Data.DataColumn
                Private column繁体 As Global.System.Data.DataColumn
                Private column日文 As Global.System.Data.DataColumn
                Private columnEN As Global.System.Data.DataColumn
                Private column有效性 As Global.System.Data.DataColumn
                Private column小类 As Global.System.Data.DataColumn
                Private column级别 As Global.System.Data.DataColumn
                Private column实装版本 As Global.System.Data.DataColumn
                Private column出处 As Global.System.Data.DataColumn
                Private column地图 As Global.System.Data.DataColumn
                Private column任务 As Global.System.Data.DataColumn
                Private column获得道具 As Global.System.Data.DataColumn
                Private column说明 As Global.System.Data.DataColumn
                Private column遗迹 As Global.System.Data.DataColumn
                Private column功绩 As Global.System.Data.DataColumn
                Private column牌点 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "discovery"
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
            Me.columnNO = MyBase.Columns("NO")
            Me.column中文 = MyBase.Columns("中文")
            Me.column繁体 = MyBase.Columns("繁体")
            Me.column日文 = MyBase.Columns("日文")
            Me.columnEN = MyBase.Columns("EN")
            Me.column有效性 = MyBase.Columns("有效性")
            Me.column小类 = MyBase.Columns("小类")
            Me.column级别 = MyBase.Columns("级别")
            Me.column实装版本 = MyBase.Columns("实装版本")
            Me.column出处 = MyBase.Columns("出处")
            Me.column地图 = MyBase.Columns("地图")
            Me.column任务 = MyBase.Columns("任务")
            Me.column获得道具 = MyBase.Columns("获得道具")
            Me.column说明 = MyBase.Columns("说明")
            Me.column遗迹 = MyBase.Columns("遗迹")
            Me.column功绩 = MyBase.Columns("功绩")
            Me.column牌点 = MyBase.Columns("牌点")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNO = New Global.System.Data.DataColumn("NO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO)
            Me.column中文 = New Global.System.Data.DataColumn("中文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column中文)
            Me.column繁体 = New Global.System.Data.DataColumn("繁体", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column繁体)
            Me.column日文 = New Global.System.Data.DataColumn("日文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日文)
            Me.columnEN = New Global.System.Data.DataColumn("EN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEN)
            Me.column有效性 = New Global.System.Data.DataColumn("有效性", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column有效性)
            Me.column小类 = New Global.System.Data.DataColumn("小类", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column小类)
            Me.column级别 = New Global.System.Data.DataColumn("级别", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column级别)
            Me.column实装版本 = New Global.System.Data.DataColumn("实装版本", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column实装版本)
            Me.column出处 = New Global.System.Data.DataColumn("出处", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出处)
            Me.column地图 = New Global.System.Data.DataColumn("地图", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column地图)
            Me.column任务 = New Global.System.Data.DataColumn("任务", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column任务)
            Me.column获得道具 = New Global.System.Data.DataColumn("获得道具", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column获得道具)
            Me.column说明 = New Global.System.Data.DataColumn("说明", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column说明)
            Me.column遗迹 = New Global.System.Data.DataColumn("遗迹", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column遗迹)
            Me.column功绩 = New Global.System.Data.DataColumn("功绩", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column功绩)
            Me.column牌点 = New Global.System.Data.DataColumn("牌点", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column牌点)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class panelingDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column名称 As Global.System.Data.DataColumn
                Private column耐 As Global.System.Data.DataColumn
                Private column纵 As Global.System.Data.DataColumn
                Private column横 As Global.System.Data.DataColumn
                Private column划 As Global.System.Data.DataColumn
                Private column转 As Global.System.Data.DataColumn
                Private column抗 As Global.System.Data.DataColumn
                Private column甲 As Global.System.Data.DataColumn
                Private columnpic As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "paneling"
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
            Me.column名称 = MyBase.Columns("名称")
            Me.column耐 = MyBase.Columns("耐")
            Me.column纵 = MyBase.Columns("纵")
            Me.column横 = MyBase.Columns("横")
            Me.column划 = MyBase.Columns("划")
            Me.column转 = MyBase.Columns("转")
            Me.column抗 = MyBase.Columns("抗")
            Me.column甲 = MyBase.Columns("甲")
            Me.columnpic = MyBase.Columns("pic")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column名称 = New Global.System.Data.DataColumn("名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column名称)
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
            Me.columnpic = New Global.System.Data.DataColumn("pic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpic)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class starDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column中文 As Global.System.Data.DataColumn
                Private column繁体 As Global.System.Data.DataColumn
                Private column日文 As Global.System.Data.DataColumn
                Private columnEN As Global.System.Data.DataColumn
                Private column位置 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "star"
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
            Me.column中文 = MyBase.Columns("中文")
            Me.column繁体 = MyBase.Columns("繁体")
            Me.column日文 = MyBase.Columns("日文")
            Me.columnEN = MyBase.Columns("EN")
            Me.column位置 = MyBase.Columns("位置")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column中文 = New Global.System.Data.DataColumn("中文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column中文)
            Me.column繁体 = New Global.System.Data.DataColumn("繁体", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column繁体)
            Me.column日文 = New Global.System.Data.DataColumn("日文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日文)
            Me.columnEN = New Global.System.Data.DataColumn("EN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEN)
            Me.column位置 = New Global.System.Data.DataColumn("位置", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column位置)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class transDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column中文 As Global.System.Data.DataColumn
                Private column繁体 As Global.System.Data.DataColumn
                Private column日文 As Global.System.Data.DataColumn
                Private columnEN As Global.System.Data.DataColumn
                Private column类型 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "trans"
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
            Me.column中文 = MyBase.Columns("中文")
            Me.column繁体 = MyBase.Columns("繁体")
            Me.column日文 = MyBase.Columns("日文")
            Me.columnEN = MyBase.Columns("EN")
            Me.column类型 = MyBase.Columns("类型")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column中文 = New Global.System.Data.DataColumn("中文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column中文)
            Me.column繁体 = New Global.System.Data.DataColumn("繁体", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column繁体)
            Me.column日文 = New Global.System.Data.DataColumn("日文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日文)
            Me.columnEN = New Global.System.Data.DataColumn("EN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEN)
            Me.column类型 = New Global.System.Data.DataColumn("类型", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column类型)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class equipDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column中文 As Global.System.Data.DataColumn
                Private column繁体 As Global.System.Data.DataColumn
                Private column日文 As Global.System.Data.DataColumn
                Private columnEN As Global.System.Data.DataColumn
                Private column有效 As Global.System.Data.DataColumn
                Private column装备种类 As Global.System.Data.DataColumn
                Private column攻击 As Global.System.Data.DataColumn
                Private column防御 As Global.System.Data.DataColumn
                Private column正装 As Global.System.Data.DataColumn
                Private column伪装 As Global.System.Data.DataColumn
                Private column耐久 As Global.System.Data.DataColumn
                Private column武器种类 As Global.System.Data.DataColumn
                Private column使用效果 As Global.System.Data.DataColumn
                Private columnEX效果 As Global.System.Data.DataColumn
                Private column技能效果 As Global.System.Data.DataColumn
                Private column性别限制 As Global.System.Data.DataColumn
                Private column声望限制 As Global.System.Data.DataColumn
                Private column爵位限制 As Global.System.Data.DataColumn
                Private column职业限制 As Global.System.Data.DataColumn
                Private column必要称号 As Global.System.Data.DataColumn
                Private column图 As Global.System.Data.DataColumn
                Private columnitemShopID As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "equip"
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
        Public ReadOnly Property itemShopIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnitemShopID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.column中文 = MyBase.Columns("中文")
            Me.column繁体 = MyBase.Columns("繁体")
            Me.column日文 = MyBase.Columns("日文")
            Me.columnEN = MyBase.Columns("EN")
            Me.column有效 = MyBase.Columns("有效")
            Me.column装备种类 = MyBase.Columns("装备种类")
            Me.column攻击 = MyBase.Columns("攻击")
            Me.column防御 = MyBase.Columns("防御")
            Me.column正装 = MyBase.Columns("正装")
            Me.column伪装 = MyBase.Columns("伪装")
            Me.column耐久 = MyBase.Columns("耐久")
            Me.column武器种类 = MyBase.Columns("武器种类")
            Me.column使用效果 = MyBase.Columns("使用效果")
            Me.columnEX效果 = MyBase.Columns("EX效果")
            Me.column技能效果 = MyBase.Columns("技能效果")
            Me.column性别限制 = MyBase.Columns("性别限制")
            Me.column声望限制 = MyBase.Columns("声望限制")
            Me.column爵位限制 = MyBase.Columns("爵位限制")
            Me.column职业限制 = MyBase.Columns("职业限制")
            Me.column必要称号 = MyBase.Columns("必要称号")
            Me.column图 = MyBase.Columns("图")
            Me.columnitemShopID = MyBase.Columns("itemShopID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column中文 = New Global.System.Data.DataColumn("中文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column中文)
            Me.column繁体 = New Global.System.Data.DataColumn("繁体", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column繁体)
            Me.column日文 = New Global.System.Data.DataColumn("日文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日文)
            Me.columnEN = New Global.System.Data.DataColumn("EN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEN)
            Me.column有效 = New Global.System.Data.DataColumn("有效", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column有效)
            Me.column装备种类 = New Global.System.Data.DataColumn("装备种类", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column装备种类)
            Me.column攻击 = New Global.System.Data.DataColumn("攻击", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column攻击)
            Me.column防御 = New Global.System.Data.DataColumn("防御", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column防御)
            Me.column正装 = New Global.System.Data.DataColumn("正装", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column正装)
            Me.column伪装 = New Global.System.Data.DataColumn("伪装", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column伪装)
            Me.column耐久 = New Global.System.Data.DataColumn("耐久", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column耐久)
            Me.column武器种类 = New Global.System.Data.DataColumn("武器种类", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column武器种类)
            Me.column使用效果 = New Global.System.Data.DataColumn("使用效果", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column使用效果)
            Me.columnEX效果 = New Global.System.Data.DataColumn("EX效果", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEX效果)
            Me.column技能效果 = New Global.System.Data.DataColumn("技能效果", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column技能效果)
            Me.column性别限制 = New Global.System.Data.DataColumn("性别限制", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column性别限制)
            Me.column声望限制 = New Global.System.Data.DataColumn("声望限制", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column声望限制)
            Me.column爵位限制 = New Global.System.Data.DataColumn("爵位限制", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column爵位限制)
            Me.column职业限制 = New Global.System.Data.DataColumn("职业限制", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column职业限制)
            Me.column必要称号 = New Global.System.Data.DataColumn("必要称号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column必要称号)
            Me.column图 = New Global.System.Data.DataColumn("图", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column图)
            Me.columnitemShopID = New Global.System.Data.DataColumn("itemShopID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitemShopID)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class LegacyPiecesDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column主题ID As Global.System.Data.DataColumn
                Private column中文 As Global.System.Data.DataColumn
                Private column繁体 As Global.System.Data.DataColumn
                Private column日文 As Global.System.Data.DataColumn
                Private columnEN As Global.System.Data.DataColumn
                Private column正中 As Global.System.Data.DataColumn
                Private column正上 As Global.System.Data.DataColumn
                Private column右上 As Global.System.Data.DataColumn
                Private column右下 As Global.System.Data.DataColumn
                Private column正下 As Global.System.Data.DataColumn
                Private column左下 As Global.System.Data.DataColumn
                Private column左上 As Global.System.Data.DataColumn
                Private column获取方式 As Global.System.Data.DataColumn
                Private column有效 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LegacyPieces"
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
            Me.column主题ID = MyBase.Columns("主题ID")
            Me.column中文 = MyBase.Columns("中文")
            Me.column繁体 = MyBase.Columns("繁体")
            Me.column日文 = MyBase.Columns("日文")
            Me.columnEN = MyBase.Columns("EN")
            Me.column正中 = MyBase.Columns("正中")
            Me.column正上 = MyBase.Columns("正上")
            Me.column右上 = MyBase.Columns("右上")
            Me.column右下 = MyBase.Columns("右下")
            Me.column正下 = MyBase.Columns("正下")
            Me.column左下 = MyBase.Columns("左下")
            Me.column左上 = MyBase.Columns("左上")
            Me.column获取方式 = MyBase.Columns("获取方式")
            Me.column有效 = MyBase.Columns("有效")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column主题ID = New Global.System.Data.DataColumn("主题ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column主题ID)
            Me.column中文 = New Global.System.Data.DataColumn("中文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column中文)
            Me.column繁体 = New Global.System.Data.DataColumn("繁体", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column繁体)
            Me.column日文 = New Global.System.Data.DataColumn("日文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日文)
            Me.columnEN = New Global.System.Data.DataColumn("EN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEN)
            Me.column正中 = New Global.System.Data.DataColumn("正中", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column正中)
            Me.column正上 = New Global.System.Data.DataColumn("正上", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column正上)
            Me.column右上 = New Global.System.Data.DataColumn("右上", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column右上)
            Me.column右下 = New Global.System.Data.DataColumn("右下", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column右下)
            Me.column正下 = New Global.System.Data.DataColumn("正下", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column正下)
            Me.column左下 = New Global.System.Data.DataColumn("左下", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column左下)
            Me.column左上 = New Global.System.Data.DataColumn("左上", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column左上)
            Me.column获取方式 = New Global.System.Data.DataColumn("获取方式", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column获取方式)
            Me.column有效 = New Global.System.Data.DataColumn("有效", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column有效)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class LegacyDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column主题ID As Global.System.Data.DataColumn
                Private column位置 As Global.System.Data.DataColumn
                Private column成品ID As Global.System.Data.DataColumn
                Private column概率 As Global.System.Data.DataColumn
                Private column名称 As Global.System.Data.DataColumn
                Private column前提条件 As Global.System.Data.DataColumn
                Private column发现位置 As Global.System.Data.DataColumn
                Private column特殊区域 As Global.System.Data.DataColumn
                Private column索菲亚点数 As Global.System.Data.DataColumn
                Private column获得道具 As Global.System.Data.DataColumn
                Private column解锁生产 As Global.System.Data.DataColumn
                Private column成品 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LegacyDetail"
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
            Me.column主题ID = MyBase.Columns("主题ID")
            Me.column位置 = MyBase.Columns("位置")
            Me.column成品ID = MyBase.Columns("成品ID")
            Me.column概率 = MyBase.Columns("概率")
            Me.column名称 = MyBase.Columns("名称")
            Me.column前提条件 = MyBase.Columns("前提条件")
            Me.column发现位置 = MyBase.Columns("发现位置")
            Me.column特殊区域 = MyBase.Columns("特殊区域")
            Me.column索菲亚点数 = MyBase.Columns("索菲亚点数")
            Me.column获得道具 = MyBase.Columns("获得道具")
            Me.column解锁生产 = MyBase.Columns("解锁生产")
            Me.column成品 = MyBase.Columns("成品")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column主题ID = New Global.System.Data.DataColumn("主题ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column主题ID)
            Me.column位置 = New Global.System.Data.DataColumn("位置", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column位置)
            Me.column成品ID = New Global.System.Data.DataColumn("成品ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成品ID)
            Me.column概率 = New Global.System.Data.DataColumn("概率", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column概率)
            Me.column名称 = New Global.System.Data.DataColumn("名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column名称)
            Me.column前提条件 = New Global.System.Data.DataColumn("前提条件", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column前提条件)
            Me.column发现位置 = New Global.System.Data.DataColumn("发现位置", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column发现位置)
            Me.column特殊区域 = New Global.System.Data.DataColumn("特殊区域", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column特殊区域)
            Me.column索菲亚点数 = New Global.System.Data.DataColumn("索菲亚点数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column索菲亚点数)
            Me.column获得道具 = New Global.System.Data.DataColumn("获得道具", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column获得道具)
            Me.column解锁生产 = New Global.System.Data.DataColumn("解锁生产", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column解锁生产)
            Me.column成品 = New Global.System.Data.DataColumn("成品", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成品)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class AlchemyDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
                Private columnID As Global.System.Data.DataColumn
                Private column变性方针 As Global.System.Data.DataColumn
                Private column基础成功率 As Global.System.Data.DataColumn
                Private column基本素材ID As Global.System.Data.DataColumn
                Private column基本素材名称_对象_ As Global.System.Data.DataColumn
                Private column炼金等级 As Global.System.Data.DataColumn
                Private column所需技能 As Global.System.Data.DataColumn
                Private column变性素材 As Global.System.Data.DataColumn
                Private column产物ID As Global.System.Data.DataColumn
                Private column成品 As Global.System.Data.DataColumn
                Private column消耗索菲亚 As Global.System.Data.DataColumn
                Private column说明 As Global.System.Data.DataColumn
                Private column解锁 As Global.System.Data.DataColumn
                <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Alchemy"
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
            Me.column变性方针 = MyBase.Columns("变性方针")
            Me.column基础成功率 = MyBase.Columns("基础成功率")
            Me.column基本素材ID = MyBase.Columns("基本素材ID")
            Me.column基本素材名称_对象_ = MyBase.Columns("基本素材名称（对象）")
            Me.column炼金等级 = MyBase.Columns("炼金等级")
            Me.column所需技能 = MyBase.Columns("所需技能")
            Me.column变性素材 = MyBase.Columns("变性素材")
            Me.column产物ID = MyBase.Columns("产物ID")
            Me.column成品 = MyBase.Columns("成品")
            Me.column消耗索菲亚 = MyBase.Columns("消耗索菲亚")
            Me.column说明 = MyBase.Columns("说明")
            Me.column解锁 = MyBase.Columns("解锁")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column变性方针 = New Global.System.Data.DataColumn("变性方针", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column变性方针)
            Me.column基础成功率 = New Global.System.Data.DataColumn("基础成功率", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column基础成功率)
            Me.column基本素材ID = New Global.System.Data.DataColumn("基本素材ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column基本素材ID)
            Me.column基本素材名称_对象_ = New Global.System.Data.DataColumn("基本素材名称（对象）", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column基本素材名称_对象_)
            Me.column炼金等级 = New Global.System.Data.DataColumn("炼金等级", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column炼金等级)
            Me.column所需技能 = New Global.System.Data.DataColumn("所需技能", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column所需技能)
            Me.column变性素材 = New Global.System.Data.DataColumn("变性素材", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column变性素材)
            Me.column产物ID = New Global.System.Data.DataColumn("产物ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column产物ID)
            Me.column成品 = New Global.System.Data.DataColumn("成品", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成品)
            Me.column消耗索菲亚 = New Global.System.Data.DataColumn("消耗索菲亚", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column消耗索菲亚)
            Me.column说明 = New Global.System.Data.DataColumn("说明", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column说明)
            Me.column解锁 = New Global.System.Data.DataColumn("解锁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column解锁)
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub shipRowChangeEventHandler(ByVal sender As Object, ByVal e As shipRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub punishRowChangeEventHandler(ByVal sender As Object, ByVal e As punishRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub questRowChangeEventHandler(ByVal sender As Object, ByVal e As questRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub LegacyThemeRowChangeEventHandler(ByVal sender As Object, ByVal e As LegacyThemeRowChangeEvent)
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class shipRow
        Inherits Global.System.Data.DataRow
        
        Private tableship As shipDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableship = CType(Me.Table,shipDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class punishRow
        Inherits Global.System.Data.DataRow
        
        Private tablepunish As punishDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepunish = CType(Me.Table,punishDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class questRow
        Inherits Global.System.Data.DataRow
        
        Private tablequest As questDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablequest = CType(Me.Table,questDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class LegacyThemeRow
        Inherits Global.System.Data.DataRow
        
        Private tableLegacyTheme As LegacyThemeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLegacyTheme = CType(Me.Table,LegacyThemeDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class shipRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As shipRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As shipRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class punishRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As punishRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As punishRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class questRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As questRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As questRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class LegacyThemeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As LegacyThemeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As LegacyThemeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
End Class
