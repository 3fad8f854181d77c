Partial Public Class shipDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablealbum = CType(MyBase.Tables("album"),albumDataTable)
        If (initTable = true) Then
            If (Not (Me.tablealbum) Is Nothing) Then
                Me.tablealbum.InitVars
            End If
        End If
        Me.tablealbumS = CType(MyBase.Tables("albumS"),albumSDataTable)
        If (initTable = true) Then
            If (Not (Me.tablealbumS) Is Nothing) Then
                Me.tablealbumS.InitVars
            End If
        End If
        Me.tablealbumS2 = CType(MyBase.Tables("albumS2"),albumS2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablealbumS2) Is Nothing) Then
                Me.tablealbumS2.InitVars
            End If
        End If
        Me.tablearm = CType(MyBase.Tables("arm"),armDataTable)
        If (initTable = true) Then
            If (Not (Me.tablearm) Is Nothing) Then
                Me.tablearm.InitVars
            End If
        End If
        Me.tableassistant = CType(MyBase.Tables("assistant"),assistantDataTable)
        If (initTable = true) Then
            If (Not (Me.tableassistant) Is Nothing) Then
                Me.tableassistant.InitVars
            End If
        End If
        Me.tableassSkill = CType(MyBase.Tables("assSkill"),assSkillDataTable)
        If (initTable = true) Then
            If (Not (Me.tableassSkill) Is Nothing) Then
                Me.tableassSkill.InitVars
            End If
        End If
        Me.tablebackSail = CType(MyBase.Tables("backSail"),backSailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebackSail) Is Nothing) Then
                Me.tablebackSail.InitVars
            End If
        End If
        Me.tablebook = CType(MyBase.Tables("book"),bookDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebook) Is Nothing) Then
                Me.tablebook.InitVars
            End If
        End If
        Me.tablebooklist = CType(MyBase.Tables("booklist"),booklistDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebooklist) Is Nothing) Then
                Me.tablebooklist.InitVars
            End If
        End If
        Me.tablebookSource = CType(MyBase.Tables("bookSource"),bookSourceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebookSource) Is Nothing) Then
                Me.tablebookSource.InitVars
            End If
        End If
        Me.tablecity = CType(MyBase.Tables("city"),cityDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecity) Is Nothing) Then
                Me.tablecity.InitVars
            End If
        End If
        Me.tablecityGoods = CType(MyBase.Tables("cityGoods"),cityGoodsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecityGoods) Is Nothing) Then
                Me.tablecityGoods.InitVars
            End If
        End If
        Me.tablecityNPC = CType(MyBase.Tables("cityNPC"),cityNPCDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecityNPC) Is Nothing) Then
                Me.tablecityNPC.InitVars
            End If
        End If
        Me.tablecitytype = CType(MyBase.Tables("citytype"),citytypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecitytype) Is Nothing) Then
                Me.tablecitytype.InitVars
            End If
        End If
        Me.tablecountry = CType(MyBase.Tables("country"),countryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecountry) Is Nothing) Then
                Me.tablecountry.InitVars
            End If
        End If
        Me.tabledisType = CType(MyBase.Tables("disType"),disTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledisType) Is Nothing) Then
                Me.tabledisType.InitVars
            End If
        End If
        Me.tableequipSource = CType(MyBase.Tables("equipSource"),equipSourceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableequipSource) Is Nothing) Then
                Me.tableequipSource.InitVars
            End If
        End If
        Me.tablesail = CType(MyBase.Tables("sail"),sailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesail) Is Nothing) Then
                Me.tablesail.InitVars
            End If
        End If
        Me.tableformula = CType(MyBase.Tables("formula"),formulaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableformula) Is Nothing) Then
                Me.tableformula.InitVars
            End If
        End If
        Me.tablefsShip = CType(MyBase.Tables("fsShip"),fsShipDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefsShip) Is Nothing) Then
                Me.tablefsShip.InitVars
            End If
        End If
        Me.tableGdata = CType(MyBase.Tables("Gdata"),GdataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGdata) Is Nothing) Then
                Me.tableGdata.InitVars
            End If
        End If
        Me.tableGlimit = CType(MyBase.Tables("Glimit"),GlimitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGlimit) Is Nothing) Then
                Me.tableGlimit.InitVars
            End If
        End If
        Me.tableGlist = CType(MyBase.Tables("Glist"),GlistDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGlist) Is Nothing) Then
                Me.tableGlist.InitVars
            End If
        End If
        Me.tablegoods = CType(MyBase.Tables("goods"),goodsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegoods) Is Nothing) Then
                Me.tablegoods.InitVars
            End If
        End If
        Me.tablegoodsType = CType(MyBase.Tables("goodsType"),goodsTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegoodsType) Is Nothing) Then
                Me.tablegoodsType.InitVars
            End If
        End If
        Me.tablehull = CType(MyBase.Tables("hull"),hullDataTable)
        If (initTable = true) Then
            If (Not (Me.tablehull) Is Nothing) Then
                Me.tablehull.InitVars
            End If
        End If
        Me.tableitems = CType(MyBase.Tables("items"),itemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableitems) Is Nothing) Then
                Me.tableitems.InitVars
            End If
        End If
        Me.tableitemShop = CType(MyBase.Tables("itemShop"),itemShopDataTable)
        If (initTable = true) Then
            If (Not (Me.tableitemShop) Is Nothing) Then
                Me.tableitemShop.InitVars
            End If
        End If
        Me.tableitemType = CType(MyBase.Tables("itemType"),itemTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableitemType) Is Nothing) Then
                Me.tableitemType.InitVars
            End If
        End If
        Me.tableland = CType(MyBase.Tables("land"),landDataTable)
        If (initTable = true) Then
            If (Not (Me.tableland) Is Nothing) Then
                Me.tableland.InitVars
            End If
        End If
        Me.tableNCship = CType(MyBase.Tables("NCship"),NCshipDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNCship) Is Nothing) Then
                Me.tableNCship.InitVars
            End If
        End If
        Me.tableNT_build = CType(MyBase.Tables("NT_build"),NT_buildDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNT_build) Is Nothing) Then
                Me.tableNT_build.InitVars
            End If
        End If
        Me.tableNT_good = CType(MyBase.Tables("NT_good"),NT_goodDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNT_good) Is Nothing) Then
                Me.tableNT_good.InitVars
            End If
        End If
        Me.tableorigSkill = CType(MyBase.Tables("origSkill"),origSkillDataTable)
        If (initTable = true) Then
            If (Not (Me.tableorigSkill) Is Nothing) Then
                Me.tableorigSkill.InitVars
            End If
        End If
        Me.tableproLimit = CType(MyBase.Tables("proLimit"),proLimitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableproLimit) Is Nothing) Then
                Me.tableproLimit.InitVars
            End If
        End If
        Me.tableproList = CType(MyBase.Tables("proList"),proListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableproList) Is Nothing) Then
                Me.tableproList.InitVars
            End If
        End If
        Me.tablepunish = CType(MyBase.Tables("punish"),punishDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepunish) Is Nothing) Then
                Me.tablepunish.InitVars
            End If
        End If
        Me.tableregion = CType(MyBase.Tables("region"),regionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableregion) Is Nothing) Then
                Me.tableregion.InitVars
            End If
        End If
        Me.tableseaArea = CType(MyBase.Tables("seaArea"),seaAreaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableseaArea) Is Nothing) Then
                Me.tableseaArea.InitVars
            End If
        End If
        Me.tablework = CType(MyBase.Tables("work"),workDataTable)
        If (initTable = true) Then
            If (Not (Me.tablework) Is Nothing) Then
                Me.tablework.InitVars
            End If
        End If
        Me.tableship = CType(MyBase.Tables("ship"),shipDataTable)
        If (initTable = true) Then
            If (Not (Me.tableship) Is Nothing) Then
                Me.tableship.InitVars
            End If
        End If
        Me.tableshipSkill = CType(MyBase.Tables("shipSkill"),shipSkillDataTable)
        If (initTable = true) Then
            If (Not (Me.tableshipSkill) Is Nothing) Then
                Me.tableshipSkill.InitVars
            End If
        End If
        Me.tableshipType = CType(MyBase.Tables("shipType"),shipTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableshipType) Is Nothing) Then
                Me.tableshipType.InitVars
            End If
        End If
        Me.tableskill = CType(MyBase.Tables("skill"),skillDataTable)
        If (initTable = true) Then
            If (Not (Me.tableskill) Is Nothing) Then
                Me.tableskill.InitVars
            End If
        End If
        Me.tablebooklist_查询 = CType(MyBase.Tables("booklist 查询"),booklist_查询DataTable)
        If (initTable = true) Then
            If (Not (Me.tablebooklist_查询) Is Nothing) Then
                Me.tablebooklist_查询.InitVars
            End If
        End If
        Me.tableLand_查询 = CType(MyBase.Tables("Land 查询"),Land_查询DataTable)
        If (initTable = true) Then
            If (Not (Me.tableLand_查询) Is Nothing) Then
                Me.tableLand_查询.InitVars
            End If
        End If
        Me.tablehull查询 = CType(MyBase.Tables("hull查询"),hull查询DataTable)
        If (initTable = true) Then
            If (Not (Me.tablehull查询) Is Nothing) Then
                Me.tablehull查询.InitVars
            End If
        End If
        Me.tableitemShop_查询 = CType(MyBase.Tables("itemShop 查询"),itemShop_查询DataTable)
        If (initTable = true) Then
            If (Not (Me.tableitemShop_查询) Is Nothing) Then
                Me.tableitemShop_查询.InitVars
            End If
        End If
        Me.tablepartFormula = CType(MyBase.Tables("partFormula"),partFormulaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepartFormula) Is Nothing) Then
                Me.tablepartFormula.InitVars
            End If
        End If
        Me.tableproLimit2 = CType(MyBase.Tables("proLimit2"),proLimit2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableproLimit2) Is Nothing) Then
                Me.tableproLimit2.InitVars
            End If
        End If
        Me.tableuper = CType(MyBase.Tables("uper"),uperDataTable)
        If (initTable = true) Then
            If (Not (Me.tableuper) Is Nothing) Then
                Me.tableuper.InitVars
            End If
        End If
        Me.tablepart = CType(MyBase.Tables("part"),partDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepart) Is Nothing) Then
                Me.tablepart.InitVars
            End If
        End If
        Me.tablem_astronomy = CType(MyBase.Tables("m_astronomy"),m_astronomyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablem_astronomy) Is Nothing) Then
                Me.tablem_astronomy.InitVars
            End If
        End If
        Me.tablem_fishing = CType(MyBase.Tables("m_fishing"),m_fishingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablem_fishing) Is Nothing) Then
                Me.tablem_fishing.InitVars
            End If
        End If
        Me.tablem_research = CType(MyBase.Tables("m_research"),m_researchDataTable)
        If (initTable = true) Then
            If (Not (Me.tablem_research) Is Nothing) Then
                Me.tablem_research.InitVars
            End If
        End If
        Me.tablem_salvage = CType(MyBase.Tables("m_salvage"),m_salvageDataTable)
        If (initTable = true) Then
            If (Not (Me.tablem_salvage) Is Nothing) Then
                Me.tablem_salvage.InitVars
            End If
        End If
        Me.tablem_weather = CType(MyBase.Tables("m_weather"),m_weatherDataTable)
        If (initTable = true) Then
            If (Not (Me.tablem_weather) Is Nothing) Then
                Me.tablem_weather.InitVars
            End If
        End If
        Me.tablecolor = CType(MyBase.Tables("color"),colorDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecolor) Is Nothing) Then
                Me.tablecolor.InitVars
            End If
        End If
        Me.tablemap = CType(MyBase.Tables("map"),mapDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemap) Is Nothing) Then
                Me.tablemap.InitVars
            End If
        End If
        Me.tablepetskill = CType(MyBase.Tables("petskill"),petskillDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepetskill) Is Nothing) Then
                Me.tablepetskill.InitVars
            End If
        End If
        Me.tablepet = CType(MyBase.Tables("pet"),petDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepet) Is Nothing) Then
                Me.tablepet.InitVars
            End If
        End If
        Me.tablecrewEquip = CType(MyBase.Tables("crewEquip"),crewEquipDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecrewEquip) Is Nothing) Then
                Me.tablecrewEquip.InitVars
            End If
        End If
        Me.tablecrewType = CType(MyBase.Tables("crewType"),crewTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecrewType) Is Nothing) Then
                Me.tablecrewType.InitVars
            End If
        End If
        Me.tablestarSurvey = CType(MyBase.Tables("starSurvey"),starSurveyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablestarSurvey) Is Nothing) Then
                Me.tablestarSurvey.InitVars
            End If
        End If
        Me.tablediscovery = CType(MyBase.Tables("discovery"),discoveryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablediscovery) Is Nothing) Then
                Me.tablediscovery.InitVars
            End If
        End If
        Me.tablepaneling = CType(MyBase.Tables("paneling"),panelingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaneling) Is Nothing) Then
                Me.tablepaneling.InitVars
            End If
        End If
        Me.tablestar = CType(MyBase.Tables("star"),starDataTable)
        If (initTable = true) Then
            If (Not (Me.tablestar) Is Nothing) Then
                Me.tablestar.InitVars
            End If
        End If
        Me.tabletrans = CType(MyBase.Tables("trans"),transDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletrans) Is Nothing) Then
                Me.tabletrans.InitVars
            End If
        End If
        Me.tableequip = CType(MyBase.Tables("equip"),equipDataTable)
        If (initTable = true) Then
            If (Not (Me.tableequip) Is Nothing) Then
                Me.tableequip.InitVars
            End If
        End If
        Me.tablequest = CType(MyBase.Tables("quest"),questDataTable)
        If (initTable = true) Then
            If (Not (Me.tablequest) Is Nothing) Then
                Me.tablequest.InitVars
            End If
        End If
        Me.tableLegacyTheme = CType(MyBase.Tables("LegacyTheme"),LegacyThemeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLegacyTheme) Is Nothing) Then
                Me.tableLegacyTheme.InitVars
            End If
        End If
        Me.tableLegacyPieces = CType(MyBase.Tables("LegacyPieces"),LegacyPiecesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLegacyPieces) Is Nothing) Then
                Me.tableLegacyPieces.InitVars
            End If
        End If
        Me.tableLegacyDetail = CType(MyBase.Tables("LegacyDetail"),LegacyDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLegacyDetail) Is Nothing) Then
                Me.tableLegacyDetail.InitVars
            End If
        End If
        Me.tableAlchemy = CType(MyBase.Tables("Alchemy"),AlchemyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlchemy) Is Nothing) Then
                Me.tableAlchemy.InitVars
            End If
        End If
        Me.relationbooklistbook = Me.Relations("booklistbook")
        Me.relationitemsitemShop = Me.Relations("itemsitemShop")
        Me.relationitemTypeitemShop = Me.Relations("itemTypeitemShop")
        Me.relationcityland = Me.Relations("cityland")
        Me.relationcityitemShop = Me.Relations("cityitemShop")
        Me.relationcityitemShop1 = Me.Relations("cityitemShop1")
        Me.relationcityland1 = Me.Relations("cityland1")
        Me.relationcrewType_crewEquip = Me.Relations("crewType_crewEquip")
        Me.relationitemShop_equip = Me.Relations("itemShop_equip")
    End Sub
    
End Class
