-- ship.db, the program's data: made beside the exe by the build (sqlite3 ship.db < ship.sql).
-- Table and column names are the ones the code uses; the rows are few, made up for the program's jobs.

CREATE TABLE album (ID INTEGER PRIMARY KEY, 中文 TEXT, 说明 TEXT, npcName TEXT, 报酬 TEXT, 报酬ID TEXT, cityID INTEGER);
CREATE TABLE albumS (ID INTEGER PRIMARY KEY, mID INTEGER, name TEXT, type INTEGER, gID TEXT);
CREATE TABLE albumS2 (ID INTEGER PRIMARY KEY, goodID TEXT, 出处 TEXT, 详细 TEXT);
CREATE TABLE arm (id INTEGER PRIMARY KEY, 名称 TEXT, 甲 INTEGER, 速 INTEGER, 纵 INTEGER, 横 INTEGER);
CREATE TABLE assistant (ID INTEGER PRIMARY KEY, 姓名 TEXT, 国籍 TEXT, 救助海域 TEXT, 性别 TEXT, 职业 TEXT, 城市 TEXT, 语言技能 TEXT, 图片 TEXT);
CREATE TABLE assSkill (ID INTEGER PRIMARY KEY, 副官ID INTEGER, 技能ID INTEGER, 副官名 TEXT, 技能类别 TEXT, 技能名 TEXT, 负责内容 TEXT, 适应性值 INTEGER, 冒 INTEGER, 商 INTEGER, 战 INTEGER);
CREATE TABLE backSail (ID INTEGER PRIMARY KEY, 名称 TEXT, 纵 INTEGER, 横 INTEGER, 转 INTEGER);
CREATE TABLE book (ID INTEGER PRIMARY KEY, name TEXT);
CREATE TABLE booklist (ID INTEGER PRIMARY KEY, name TEXT, bookID INTEGER, 技能 TEXT, 材料 TEXT, 成品 TEXT, 强化项目 TEXT, 成品ID TEXT);
CREATE TABLE bookSource (ID INTEGER PRIMARY KEY, bookID TEXT, 出处 TEXT, 详细 TEXT);
CREATE TABLE city (ID INTEGER PRIMARY KEY, 中文 TEXT, 繁体 TEXT, 日文 TEXT, EN TEXT, 坐标 TEXT, 偏移X INTEGER, 偏移Y INTEGER, type INTEGER, 缩写 TEXT, 文化圈 TEXT, 发展度 INTEGER);
CREATE TABLE cityGoods (ID INTEGER PRIMARY KEY, cityID INTEGER, cityname TEXT, goodsID INTEGER, 投资 INTEGER, 年代2 TEXT, 发展 INTEGER, 价格 INTEGER, 购买量 INTEGER, 特产 TEXT);
CREATE TABLE cityNPC (ID INTEGER PRIMARY KEY, 城市名 TEXT, NPC名 TEXT, 嗜好 TEXT, 技能 TEXT);
CREATE TABLE citytype (ID INTEGER PRIMARY KEY, 名称 TEXT);
CREATE TABLE country (ID INTEGER PRIMARY KEY, 中文 TEXT, 繁体 TEXT, 日文 TEXT, EN TEXT);
CREATE TABLE disType (ID INTEGER PRIMARY KEY, 名称 TEXT);
CREATE TABLE equipSource (ID INTEGER PRIMARY KEY, equipID TEXT, 出处 TEXT, 详细 TEXT);
CREATE TABLE sail (id INTEGER PRIMARY KEY, 名称 TEXT, 纵 INTEGER, 横 INTEGER, 转 INTEGER);
CREATE TABLE formula (ID INTEGER PRIMARY KEY, partID INTEGER, 配方 TEXT);
CREATE TABLE fsShip (ID INTEGER PRIMARY KEY, 船ID INTEGER, 船体 TEXT, 材质 TEXT, 投资 INTEGER, 造船R INTEGER, 发展度 INTEGER, 价格 INTEGER, 地点 TEXT);
CREATE TABLE Gdata (ID INTEGER PRIMARY KEY, 船型 INTEGER, 等级 INTEGER, 耐 INTEGER, 纵 INTEGER, 横 INTEGER, 划 INTEGER, 转 INTEGER, 抗 INTEGER, 甲 INTEGER, 员 INTEGER, 炮 INTEGER, 仓 INTEGER);
CREATE TABLE Glimit (ID INTEGER PRIMARY KEY, 船型 INTEGER, 耐 INTEGER, 纵 INTEGER, 横 INTEGER, 划 INTEGER, 转 INTEGER, 抗 INTEGER, 甲 INTEGER, 员 INTEGER, 炮 INTEGER, 仓 INTEGER);
CREATE TABLE Glist (ID INTEGER PRIMARY KEY, 名字 TEXT, 耐 INTEGER, 纵 INTEGER, 横 INTEGER, 划 INTEGER, 转 INTEGER, 抗 INTEGER, 甲 INTEGER, 员 INTEGER, 炮 INTEGER, 仓 INTEGER);
CREATE TABLE goods (ID INTEGER PRIMARY KEY, 中文 TEXT, 繁体 TEXT, 日文 TEXT, EN TEXT, 出处 TEXT, type INTEGER);
CREATE TABLE goodsType (ID INTEGER PRIMARY KEY, name TEXT, type INTEGER);
CREATE TABLE hull (ID INTEGER PRIMARY KEY, 船体 TEXT, 耐 INTEGER, 纵 INTEGER, 横 INTEGER, 划 INTEGER, 转 INTEGER, 抗 INTEGER, 甲 INTEGER, 员 INTEGER, 炮 INTEGER, 仓 INTEGER);
CREATE TABLE items (ID INTEGER PRIMARY KEY, 中文 TEXT, 繁体 TEXT, 日文 TEXT, EN TEXT, type INTEGER);
CREATE TABLE itemShop (ID INTEGER PRIMARY KEY, itemID INTEGER, typeID INTEGER, cityID INTEGER, cityID2 INTEGER, 发展度 INTEGER, 年代 TEXT, 说明 TEXT);
CREATE TABLE itemType (ID INTEGER PRIMARY KEY, 中文 TEXT, 繁体 TEXT, 日文 TEXT, EN TEXT);
CREATE TABLE land (ID INTEGER PRIMARY KEY, cityID INTEGER, cityID2 INTEGER, 中文 TEXT, 繁体 TEXT, 日文 TEXT, EN TEXT, pic1 TEXT, pic2 TEXT);
CREATE TABLE NCship (ID INTEGER PRIMARY KEY, NO INTEGER, 出处 TEXT);
CREATE TABLE NT_build (ID INTEGER PRIMARY KEY, 中文 TEXT, 有效 BOOLEAN, 数量 INTEGER, 所需人口 INTEGER, 农业值 INTEGER, 生产值 INTEGER, 技术值 INTEGER, 文明值 INTEGER, 增加人口 INTEGER, 类型 INTEGER);
CREATE TABLE NT_good (ID INTEGER PRIMARY KEY, type TEXT, 交易品 TEXT, 所需人口 INTEGER, 农业值 INTEGER, 生产值 INTEGER, 技术值 INTEGER, 文明值 INTEGER, 星 INTEGER, 分类 TEXT, c1 BOOLEAN, c2 BOOLEAN, c3 BOOLEAN, c4 BOOLEAN, c5 BOOLEAN, c6 BOOLEAN, c7 BOOLEAN, c8 BOOLEAN);
CREATE TABLE origSkill (ID INTEGER PRIMARY KEY, 类型 INTEGER, 名称 TEXT, 耐 INTEGER, 纵 INTEGER, 横 INTEGER, 转 INTEGER, 抗 INTEGER, 甲 INTEGER, 材料名字1 TEXT, 材料数量1 INTEGER, 材料名字2 TEXT, 材料数量2 INTEGER, 材料名字3 TEXT, 材料数量3 INTEGER, 材料名字4 TEXT, 材料数量4 INTEGER, 专用 BOOLEAN, 继承 BOOLEAN);
CREATE TABLE proLimit (ID INTEGER PRIMARY KEY, 大小 INTEGER, 耐 INTEGER, 纵 INTEGER, 横 INTEGER, 划 INTEGER, 转 INTEGER, 抗 INTEGER, 甲 INTEGER, 员 INTEGER, 炮 INTEGER, 仓 INTEGER);
CREATE TABLE proList (ID INTEGER PRIMARY KEY, 属性 TEXT, 标准 INTEGER, G INTEGER, 强化 TEXT, 上限 INTEGER, 结果 INTEGER, 惩罚 INTEGER, 修正 INTEGER);
CREATE TABLE punish (ID SMALLINT PRIMARY KEY, 转向 SMALLINT, "-25" SMALLINT, "-24" SMALLINT, "-23" SMALLINT, "-22" SMALLINT, "-21" SMALLINT, "-20" SMALLINT, "-19" SMALLINT, "-18" SMALLINT, "-17" SMALLINT, "-16" SMALLINT, "-15" SMALLINT, "-14" SMALLINT, "-13" SMALLINT, "-12" SMALLINT, "-11" SMALLINT, "-10" SMALLINT, "-9" SMALLINT, "-8" SMALLINT, "-7" SMALLINT, "-6" SMALLINT, "-5" SMALLINT, "-4" SMALLINT, "-3" SMALLINT, "-2" SMALLINT, "-1" SMALLINT, "0" SMALLINT, "1" SMALLINT, "2" SMALLINT, "3" SMALLINT, "4" SMALLINT, "5" SMALLINT, "6" SMALLINT, "7" SMALLINT, "8" SMALLINT, "9" SMALLINT, "10" SMALLINT, "11" SMALLINT, "12" SMALLINT, "13" SMALLINT, "14" SMALLINT, "15" SMALLINT, "16" SMALLINT, "17" SMALLINT, "18" SMALLINT, "19" SMALLINT, "20" SMALLINT, "21" SMALLINT, "22" SMALLINT, "23" SMALLINT, "24" SMALLINT, "25" SMALLINT);
CREATE TABLE region (ID INTEGER PRIMARY KEY, 文化圈 TEXT, 城市 TEXT);
CREATE TABLE seaArea (ID INTEGER PRIMARY KEY, 中文 TEXT, 繁体 TEXT, 日文 TEXT, EN TEXT, 坐标 TEXT, 夏风 INTEGER, 冬风 INTEGER);
CREATE TABLE work (ID INTEGER PRIMARY KEY, 分类 TEXT, 中文 TEXT, 冒 INTEGER, 商 INTEGER, 战 INTEGER, 合 INTEGER, 专业 TEXT, 优待 TEXT, 转职道具 TEXT, 任务1 TEXT, 任务2 TEXT, 费用 TEXT, 其他 TEXT);
CREATE TABLE ship (ID INTEGER PRIMARY KEY, NO REAL, 中文 TEXT, 繁体 TEXT, 日文 TEXT, 有效性 BOOLEAN, 冒 INTEGER, 商 INTEGER, 战 INTEGER, 船型 INTEGER, 动力 INTEGER, 大小 INTEGER, 类型 INTEGER, 初始材质 INTEGER, 耐 INTEGER, 纵 INTEGER, 横 INTEGER, 划 INTEGER, 转 INTEGER, 抗 INTEGER, 甲 INTEGER, 必要船员 REAL, 初始船员 INTEGER, 初始炮仓 INTEGER, 初始仓库 INTEGER, 辅助帆 INTEGER, 船身炮 INTEGER, 船首炮 INTEGER, 船尾炮 INTEGER, 强化上限 INTEGER, 主纵 INTEGER, 副纵 INTEGER, 主横 INTEGER, 副横 INTEGER, 抽奖NO INTEGER, 技能 TEXT, pic TEXT, 造船技能 INTEGER, 造船天数 INTEGER, 标准价格 INTEGER, 文化圈 TEXT, 发展度 INTEGER, 说明 TEXT, 总仓 INTEGER, 缩写 TEXT, EN TEXT);
CREATE TABLE shipSkill (ID INTEGER PRIMARY KEY, 船ID INTEGER, 技能 TEXT);
CREATE TABLE shipType (ID INTEGER PRIMARY KEY, 船型 TEXT);
CREATE TABLE skill (ID INTEGER PRIMARY KEY, 名称 TEXT, 说明 TEXT);
CREATE TABLE partFormula (ID INTEGER PRIMARY KEY, partID INTEGER, 材料 TEXT);
CREATE TABLE proLimit2 (ID INTEGER PRIMARY KEY, 大小 INTEGER, 耐 INTEGER, 纵 INTEGER, 横 INTEGER, 划 INTEGER, 转 INTEGER, 抗 INTEGER, 甲 INTEGER, 员 INTEGER, 炮 INTEGER, 仓 INTEGER);
CREATE TABLE uper (ID INTEGER PRIMARY KEY, pic TEXT, 服务器 TEXT, 玩家 TEXT);
CREATE TABLE part (ID INTEGER PRIMARY KEY, 中文 TEXT, 繁体 TEXT, 日文 TEXT, EN TEXT, 分类 INTEGER, 部位1 INTEGER, 部位2 INTEGER, 部位3 INTEGER, 下限1 INTEGER, 下限2 INTEGER, 下限3 INTEGER, 上限1 INTEGER, 上限2 INTEGER, 上限3 INTEGER, 图 TEXT);
CREATE TABLE m_astronomy (ID INTEGER PRIMARY KEY, X INTEGER, Y INTEGER, shiftX INTEGER, shiftY INTEGER, name1 TEXT);
CREATE TABLE m_fishing (ID INTEGER PRIMARY KEY, X INTEGER, Y INTEGER, shiftX INTEGER, shiftY INTEGER, name1 TEXT);
CREATE TABLE m_research (ID INTEGER PRIMARY KEY, X INTEGER, Y INTEGER, shiftX INTEGER, shiftY INTEGER, name1 TEXT);
CREATE TABLE m_salvage (ID INTEGER PRIMARY KEY, X INTEGER, Y INTEGER, shiftX INTEGER, shiftY INTEGER, name1 TEXT);
CREATE TABLE m_weather (ID INTEGER PRIMARY KEY, X INTEGER, Y INTEGER, shiftX INTEGER, shiftY INTEGER, name1 TEXT);
CREATE TABLE color (ID INTEGER PRIMARY KEY, R INTEGER, G INTEGER, B INTEGER);
CREATE TABLE map (NO INTEGER PRIMARY KEY, 名称 TEXT, 出处 TEXT, 所需技能 TEXT);
CREATE TABLE petskill (ID INTEGER PRIMARY KEY, 宠物ID INTEGER, 技能ID INTEGER, 技能名 TEXT, 驯养等级 INTEGER, 亲密度 INTEGER, 中文 TEXT);
CREATE TABLE pet (ID INTEGER PRIMARY KEY, 中文 TEXT, 可能颜色 TEXT, 任务 TEXT, 公寓等级 INTEGER, 普通饲料 TEXT, 喜爱饲料 TEXT);
CREATE TABLE crewEquip (ID INTEGER PRIMARY KEY, 中文 TEXT, 繁体 TEXT, 日文 TEXT, EN TEXT, 分类 TEXT, 横帆 INTEGER, 纵帆 INTEGER, 转向 INTEGER, 抗浪 INTEGER, 装甲 INTEGER, 耐久度 INTEGER, 所需技能 TEXT, 类型1 TEXT, COST值1 INTEGER, 类型2 TEXT, COST值2 INTEGER, 类型3 TEXT, COST值3 INTEGER, 说明 TEXT, 效果 TEXT, 来源 TEXT, 有效性 BOOLEAN, crewTypeID INTEGER);
CREATE TABLE crewType (ID INTEGER PRIMARY KEY, 名称 TEXT);
CREATE TABLE starSurvey (ID INTEGER PRIMARY KEY, 星座ID INTEGER, 调查类型 TEXT, 调查内容 TEXT, 完成度 INTEGER, 关联地图或任务 TEXT, 备注 TEXT, 出处 TEXT, 地图发现物 TEXT);
CREATE TABLE discovery (NO INTEGER PRIMARY KEY, 中文 TEXT, 繁体 TEXT, 日文 TEXT, EN TEXT, 有效性 BOOLEAN, 小类 INTEGER, 级别 INTEGER, 实装版本 INTEGER, 出处 TEXT, 地图 INTEGER, 任务 TEXT, 获得道具 TEXT, 说明 TEXT, 遗迹 TEXT, 功绩 INTEGER, 牌点 INTEGER);
CREATE TABLE paneling (ID INTEGER PRIMARY KEY, 名称 TEXT, 耐 INTEGER, 纵 INTEGER, 横 INTEGER, 划 INTEGER, 转 INTEGER, 抗 INTEGER, 甲 INTEGER, pic TEXT);
CREATE TABLE star (ID INTEGER PRIMARY KEY, 中文 TEXT, 繁体 TEXT, 日文 TEXT, EN TEXT, 位置 TEXT);
CREATE TABLE trans (ID INTEGER PRIMARY KEY, 中文 TEXT, 繁体 TEXT, 日文 TEXT, EN TEXT, 类型 TEXT);
CREATE TABLE equip (ID TEXT PRIMARY KEY, 中文 TEXT, 繁体 TEXT, 日文 TEXT, EN TEXT, 有效 BOOLEAN, 装备种类 TEXT, 攻击 INTEGER, 防御 INTEGER, 正装 INTEGER, 伪装 INTEGER, 耐久 INTEGER, 武器种类 TEXT, 使用效果 TEXT, EX效果 TEXT, 技能效果 TEXT, 性别限制 TEXT, 声望限制 TEXT, 爵位限制 TEXT, 职业限制 TEXT, 必要称号 TEXT, 图 TEXT, itemShopID INTEGER);
CREATE TABLE quest (ID REAL PRIMARY KEY, NO REAL, 分类 TEXT, 任务名 TEXT, 有效性 BOOLEAN, 繁体 TEXT, 日文 TEXT, EN TEXT, 角色1 BOOLEAN, 角色2 BOOLEAN, 角色3 BOOLEAN, 角色4 BOOLEAN, 角色5 BOOLEAN, 类别 TEXT, 委托地点 TEXT, 委托人 TEXT, 难度 REAL, 需要技能 TEXT, 文化圈 TEXT, 期限 TEXT, 定金 TEXT, 报酬 TEXT, 内容 TEXT, 冒声望条件 REAL, 商声望条件 TEXT, 战声望条件 TEXT, 坏名声条件 TEXT, 声望上限 TEXT, 国籍条件 TEXT, 职业条件 TEXT, 前提任务条件 TEXT, 前提发现物条件 TEXT, 必要入港条件 TEXT, 选择概率 TEXT, 年代条件 TEXT, 完成地图条件 TEXT, "获得经验值/声望" TEXT, 是否发现物 TEXT, 发现物 TEXT, dis繁体 TEXT, dis日文 TEXT, disEN TEXT, 发现物类别 TEXT, "发现物经验值/声望" TEXT, 发现物相关任务 TEXT, 获得道具 TEXT, 下一个任务 TEXT, 年代称号 TEXT, 任务步骤 TEXT, 传说触发条件 TEXT, 学术限定 TEXT);
CREATE TABLE LegacyTheme (ID REAL PRIMARY KEY, 中文 TEXT, 繁体 TEXT, 日文 TEXT, EN TEXT, 解锁任务 TEXT);
CREATE TABLE LegacyPieces (ID INTEGER PRIMARY KEY, 主题ID INTEGER, 中文 TEXT, 繁体 TEXT, 日文 TEXT, EN TEXT, 正中 REAL, 正上 REAL, 右上 REAL, 右下 REAL, 正下 REAL, 左下 REAL, 左上 REAL, 获取方式 TEXT, 有效 BOOLEAN);
CREATE TABLE LegacyDetail (ID INTEGER PRIMARY KEY, 主题ID INTEGER, 位置 TEXT, 成品ID TEXT, 概率 TEXT, 名称 TEXT, 前提条件 TEXT, 发现位置 TEXT, 特殊区域 TEXT, 索菲亚点数 INTEGER, 获得道具 TEXT, 解锁生产 TEXT, 成品 TEXT);
CREATE TABLE Alchemy (ID INTEGER PRIMARY KEY, 变性方针 TEXT, 基础成功率 TEXT, 基本素材ID TEXT, "基本素材名称（对象）" TEXT, 炼金等级 INTEGER, 所需技能 TEXT, 变性素材 TEXT, 产物ID TEXT, 成品 TEXT, 消耗索菲亚 INTEGER, 说明 TEXT, 解锁 TEXT);

CREATE VIEW "booklist 查询" AS SELECT CAST(book.ID AS TEXT) AS bookID, book.name AS book_name, booklist.name AS booklist_name, booklist.技能, booklist.材料, booklist.成品, booklist.强化项目, booklist.成品ID FROM booklist JOIN book ON booklist.bookID = book.ID;
CREATE VIEW "Land 查询" AS SELECT ID, 中文, 繁体, 日文, EN, pic1, pic2 FROM land;
CREATE VIEW hull查询 AS SELECT fsShip.船体, ship.中文, ship.繁体, ship.日文, ship.EN FROM fsShip JOIN ship ON fsShip.船ID = ship.ID;
CREATE VIEW "itemShop 查询" AS SELECT items.中文 AS items_中文, items.繁体 AS items_繁体, items.日文 AS items_日文, items.EN AS items_EN, itemType.中文 AS itemType_中文, itemType.繁体 AS itemType_繁体, itemType.日文 AS itemType_日文, itemType.EN AS itemType_EN, city.中文 AS city_中文, city.繁体 AS city_繁体, city.日文 AS city_日文, city.EN AS city_EN, itemShop.发展度, itemShop.年代, itemShop.说明, itemShop.cityID, items.type FROM itemShop JOIN items ON itemShop.itemID = items.ID JOIN itemType ON itemShop.typeID = itemType.ID JOIN city ON itemShop.cityID = city.ID;

-- album

-- albumS

-- albumS2

-- arm

-- assistant

-- assSkill

-- backSail

-- book

-- booklist

-- bookSource

-- city
INSERT INTO city VALUES (1, '里斯本', '里斯本', 'リスボン', 'Lisbon', '15700,3080', 0, 0, 0, 'LSB', '伊比利亚', 1200);
INSERT INTO city VALUES (2, '塞维利亚', '塞維利亞', 'セビリア', 'Seville', '15900,3260', 0, 0, 1, 'SWLY', '伊比利亚', 900);
INSERT INTO city VALUES (3, '伦敦', '倫敦', 'ロンドン', 'London', '16160,2360', 0, 0, 2, 'LD', '北欧', 1100);
INSERT INTO city VALUES (4, '阿姆斯特丹', '阿姆斯特丹', 'アムステルダム', 'Amsterdam', '100,2300', 4, -4, 3, 'AMSTD', '北欧', 1000);
INSERT INTO city VALUES (5, '威尼斯', '威尼斯', 'ヴェネツィア', 'Venice', '800,2800', 0, 0, 4, 'WNS', '意大利', 1000);
INSERT INTO city VALUES (6, '伊斯坦布尔', '伊斯坦堡', 'イスタンブール', 'Istanbul', '1500,3000', 0, 0, 5, 'YSTBE', '奥斯曼', 1000);
INSERT INTO city VALUES (7, '开普敦', '開普敦', 'ケープ', 'Cape Town', '1800,6800', 0, 0, 6, 'KPD', '非洲', 300);
INSERT INTO city VALUES (8, '卡利卡特', '卡利卡特', 'カリカット', 'Calicut', '4900,4400', 0, 0, 7, 'KLKT', '印度', 600);
INSERT INTO city VALUES (9, '泉州', '泉州', '泉州', 'Quanzhou', '7700,3700', 0, 0, 8, 'QZ', '东亚', 800);
INSERT INTO city VALUES (10, '古代遗迹', '古代遺跡', '古代遺跡', 'Ancient Ruins', '9000,5000', 0, 0, 9, 'GDYJ', '无', 0);

-- cityGoods

-- cityNPC

-- citytype

-- country

-- disType

-- equipSource

-- sail

-- formula

-- fsShip

-- Gdata

-- Glimit

-- Glist

-- goods

-- goodsType

-- hull

-- items

-- itemShop

-- itemType

-- land

-- NCship

-- NT_build

-- NT_good

-- origSkill

-- proLimit

-- proList

-- punish

-- region

-- seaArea

-- work

-- ship

-- shipSkill

-- shipType

-- skill

-- partFormula

-- proLimit2

-- uper

-- part

-- m_astronomy

-- m_fishing

-- m_research

-- m_salvage

-- m_weather

-- color

-- map

-- petskill

-- pet

-- crewEquip

-- crewType

-- starSurvey

-- discovery

-- paneling

-- star

-- trans

-- equip

-- quest

-- LegacyTheme

-- LegacyPieces

-- LegacyDetail

-- Alchemy

