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
CREATE TABLE formula (ID INTEGER PRIMARY KEY, partID INTEGER, 材料名字1 TEXT, 材料数量1 INTEGER, 材料名字2 TEXT, 材料数量2 INTEGER, 材料名字3 TEXT, 材料数量3 INTEGER, 材料名字4 TEXT, 材料数量4 INTEGER);
CREATE TABLE fsShip (ID INTEGER PRIMARY KEY, 船ID INTEGER, 船体 TEXT, 材质 TEXT, 投资 INTEGER, 造船R INTEGER, 发展度 INTEGER, 价格 INTEGER, 地点 TEXT);
CREATE TABLE Gdata (ID INTEGER PRIMARY KEY, 船型 INTEGER, 等级 INTEGER, 耐 INTEGER, 纵 INTEGER, 横 INTEGER, 划 INTEGER, 转 INTEGER, 抗 INTEGER, 甲 INTEGER, 员 INTEGER, 炮 INTEGER, 仓 INTEGER);
CREATE TABLE Glimit (ID INTEGER PRIMARY KEY, 船型 INTEGER, 耐 INTEGER, 纵 INTEGER, 横 INTEGER, 划 INTEGER, 转 INTEGER, 抗 INTEGER, 甲 INTEGER, 员 INTEGER, 炮 INTEGER, 仓 INTEGER);
CREATE TABLE Glist (ID INTEGER PRIMARY KEY, 名字 TEXT, 耐 INTEGER, 纵 INTEGER, 横 INTEGER, 划 INTEGER, 转 INTEGER, 抗 INTEGER, 甲 INTEGER, 员 INTEGER, 炮 INTEGER, 仓 INTEGER);
CREATE TABLE goods (ID INTEGER PRIMARY KEY, 中文 TEXT, 繁体 TEXT, 日文 TEXT, EN TEXT, 出处 TEXT, type INTEGER);
CREATE TABLE goodsType (ID INTEGER PRIMARY KEY, name TEXT, type INTEGER);
CREATE TABLE hull (ID INTEGER PRIMARY KEY, 船体 TEXT, 耐 INTEGER, 纵 INTEGER, 横 INTEGER, 划 INTEGER, 转 INTEGER, 抗 INTEGER, 甲 INTEGER);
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
INSERT INTO album VALUES (1, '伊比利亚的特产', '收集伊比利亚半岛出产的名产。', '酒馆老板 罗莎', '细剑', '0512346', 1);
INSERT INTO album VALUES (2, '北海的学识', '收集北海沿岸流传的书籍与器具。', '学者 哈里斯', '航海日志', '1000123', 3);

-- albumS
INSERT INTO albumS VALUES (1, 1, '葡萄酒', 16, '1600001');
INSERT INTO albumS VALUES (2, 1, '火腿', 16, '1600006');
INSERT INTO albumS VALUES (3, 1, '软木塞', 17, '1700001');
INSERT INTO albumS VALUES (4, 2, '酿酒入门', 18, '1800001');
INSERT INTO albumS VALUES (5, 2, '外科医疗器具', 7, '0700001');

-- albumS2
INSERT INTO albumS2 VALUES (1, '1700001', '纪念品', '里斯本酒馆老板赠送');
INSERT INTO albumS2 VALUES (2, '0700001', '商店', '里斯本道具店（需投资）');
INSERT INTO albumS2 VALUES (3, '1600006', '任务', '塞维利亚商会的委托报酬');

-- arm
INSERT INTO arm VALUES (0, '无', 0, 0, 0, 0);
INSERT INTO arm VALUES (1, '铁装甲', 4, -1, -2, -2);
INSERT INTO arm VALUES (2, '铜装甲', 3, 0, -1, -1);

-- assistant
INSERT INTO assistant VALUES (1, '阿尔瓦罗·科斯塔', '葡萄牙', '酒馆招募', '男', '航海士', '里斯本', '葡萄牙语', 'ass001');
INSERT INTO assistant VALUES (2, '卡特琳娜·罗萨', '西班牙', '救助海域：伊比利亚西海岸', '女', '会计', '塞维利亚 里斯本', '西班牙语', 'ass002');
INSERT INTO assistant VALUES (3, '约翰·霍克伍德', '英国', '任务「雾中的求救」', '男', '炮术长', '伦敦', '英语', 'ass003');
INSERT INTO assistant VALUES (4, '玛丽亚·贝林', '威尼斯', '酒馆招募', '女', '水手长', '威尼斯', '意大利语', 'ass004');
INSERT INTO assistant VALUES (5, '卡洛·费拉里', '威尼斯', '救助海域：亚得里亚海', '男', '操舵手', '威尼斯 伦敦', '意大利语', 'ass005');

-- assSkill
INSERT INTO assSkill VALUES (1, 1, 1, '阿尔瓦罗·科斯塔', '冒险', '测量', '航海士', 3, 5, 2, 1);
INSERT INTO assSkill VALUES (2, 1, 2, '阿尔瓦罗·科斯塔', '冒险', '航行技术', '航海士', 2, 4, 1, 1);
INSERT INTO assSkill VALUES (3, 2, 6, '卡特琳娜·罗萨', '交易', '会计', '会计员', 3, 1, 5, 0);
INSERT INTO assSkill VALUES (4, 2, 7, '卡特琳娜·罗萨', '交易', '社交', '会计员', 1, 1, 4, 0);
INSERT INTO assSkill VALUES (5, 3, 9, '约翰·霍克伍德', '战斗', '炮术', '炮术长', 4, 0, 1, 5);
INSERT INTO assSkill VALUES (6, 3, 20, '约翰·霍克伍德', '战斗', '速射', '炮术长', 2, 0, 0, 4);
INSERT INTO assSkill VALUES (7, 4, 13, '玛丽亚·贝林', '战斗', '修理', '水手长', 2, 2, 1, 3);
INSERT INTO assSkill VALUES (8, 4, 1, '玛丽亚·贝林', '冒险', '测量', '水手长', 1, 3, 1, 1);
INSERT INTO assSkill VALUES (9, 5, 10, '卡洛·费拉里', '战斗', '操舵', '操舵手', 3, 2, 1, 4);

-- backSail
INSERT INTO backSail VALUES (0, '无', 0, 0, 0);
INSERT INTO backSail VALUES (1, '三角尾帆', 3, 0, 1);
INSERT INTO backSail VALUES (2, '方形尾帆', 0, 3, 0);

-- book
INSERT INTO book VALUES (1800001, '酿酒入门');
INSERT INTO book VALUES (1800002, '刀剑锻造法');
INSERT INTO book VALUES (1800003, '外科医学');
INSERT INTO book VALUES (1800004, '※');

-- booklist
INSERT INTO booklist VALUES (1, '葡萄酒酿造', 1800001, '烹饪', '葡萄×2', '葡萄酒', '', '01600001');
INSERT INTO booklist VALUES (2, '细剑锻造', 1800002, '铸造', '铁×2、木材×1', '细剑', '攻击力', '00512346');
INSERT INTO booklist VALUES (3, '皮甲缝制', 1800002, '缝制', '皮革×3', '皮甲', '防御力', '00112345');
INSERT INTO booklist VALUES (4, '外科医疗器具制作', 1800003, '工艺', '铁×1、布料×1', '外科医疗器具', '', '00700001');
INSERT INTO booklist VALUES (5, '秘药调配', 1800004, '炼金术', '香草×2', '秘药', '', '00700002');

-- bookSource
INSERT INTO bookSource VALUES (1, '1800001', '任务', '里斯本酒馆「酿酒师的请求」');
INSERT INTO bookSource VALUES (2, '1800001', '书库', '里斯本王宫书库');
INSERT INTO bookSource VALUES (3, '1800002', '商店', '伦敦道具店');
INSERT INTO bookSource VALUES (4, '1800003', '书库', '威尼斯大学书库');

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
INSERT INTO cityGoods VALUES (1, 1, '里斯本', 1600001, NULL, '全年代', 0, 120, 20, '');
INSERT INTO cityGoods VALUES (2, 2, '塞维利亚', 1600001, 50000, '1500年以后', 1000, 110, 15, '特产');
INSERT INTO cityGoods VALUES (3, 4, '阿姆斯特丹', 1600002, NULL, '全年代', 0, 90, 25, '特产');
INSERT INTO cityGoods VALUES (4, 3, '伦敦', 1600002, NULL, '全年代', 0, 95, 20, '');
INSERT INTO cityGoods VALUES (5, 4, '阿姆斯特丹', 1600005, NULL, '全年代', 0, 80, 30, '');
INSERT INTO cityGoods VALUES (6, 2, '塞维利亚', 1600006, NULL, '全年代', 0, 100, 20, '');
INSERT INTO cityGoods VALUES (7, 3, '伦敦', 1600007, NULL, '全年代', 0, 150, 25, '特产');
INSERT INTO cityGoods VALUES (8, 5, '威尼斯', 1600008, 200000, '1550年以后', 3000, 2200, 5, '');
INSERT INTO cityGoods VALUES (9, 6, '伊斯坦布尔', 1600009, NULL, '全年代', 0, 3000, 3, '特产');

-- cityNPC
INSERT INTO cityNPC VALUES (1, '里斯本', '航海学者 佩德罗', '史迹', '测量、航行技术、天文学');
INSERT INTO cityNPC VALUES (2, '里斯本', '老修士 若昂', '宗教建筑', '宗教学、语言学');
INSERT INTO cityNPC VALUES (3, '伦敦', '博物学家 约翰', '植物', '生物学、测量');
INSERT INTO cityNPC VALUES (4, '阿姆斯特丹', '宝石商 扬', '美术品', '宝石买卖、会计');
INSERT INTO cityNPC VALUES (5, '威尼斯', '画家 马可', '美术品', '美术、会计');
INSERT INTO cityNPC VALUES (6, '', '流浪乐师', '财宝', '笛子演奏');

-- citytype

-- country

-- disType
INSERT INTO disType VALUES (1, '史迹');
INSERT INTO disType VALUES (2, '宗教建筑');
INSERT INTO disType VALUES (3, '历史遗迹');
INSERT INTO disType VALUES (4, '宗教遗迹');
INSERT INTO disType VALUES (5, '美术品');
INSERT INTO disType VALUES (6, '财宝');
INSERT INTO disType VALUES (7, '化石');
INSERT INTO disType VALUES (8, '植物');
INSERT INTO disType VALUES (9, '昆虫类');
INSERT INTO disType VALUES (10, '鸟类');
INSERT INTO disType VALUES (11, '小型生物');
INSERT INTO disType VALUES (12, '中型生物');
INSERT INTO disType VALUES (13, '大型生物');
INSERT INTO disType VALUES (14, '海洋生物');
INSERT INTO disType VALUES (15, '港口·村落');
INSERT INTO disType VALUES (16, '');
INSERT INTO disType VALUES (17, '地理');
INSERT INTO disType VALUES (18, '天文');
INSERT INTO disType VALUES (19, '气象与现象');
INSERT INTO disType VALUES (20, '传说');

-- equipSource
INSERT INTO equipSource VALUES (1, '0512345', '商店', '里斯本 武器店');
INSERT INTO equipSource VALUES (2, '0512345', '任务', '骑士的试炼');
INSERT INTO equipSource VALUES (3, '0512346', '商店', '塞维利亚 武器店');
INSERT INTO equipSource VALUES (4, '0300001', '商店', '伦敦 武器店');
INSERT INTO equipSource VALUES (5, '0300001', '生产', '铸造 3');
INSERT INTO equipSource VALUES (6, '0100001', '宝箱', '北海的沉船');
INSERT INTO equipSource VALUES (7, '0100002', '商店', '威尼斯 裁缝店');
INSERT INTO equipSource VALUES (8, '0512349', '商店', '伊斯坦布尔 武器店');
INSERT INTO equipSource VALUES (9, '0200001', '任务', '海军的邀请');
INSERT INTO equipSource VALUES (10, '0500001', '纪念影集', '航海的护佑');

-- sail
INSERT INTO sail VALUES (0, '无', 0, 0, 0);
INSERT INTO sail VALUES (1, '改良纵帆', 8, 2, 1);
INSERT INTO sail VALUES (2, '改良横帆', 2, 8, 0);
INSERT INTO sail VALUES (3, '高级复合帆', 6, 6, 1);

-- formula
INSERT INTO formula VALUES (1, 1, '帆布', 10, '麻绳', 5, '焦油', 2, NULL, NULL);
INSERT INTO formula VALUES (2, 2, '帆布', 10, '棉布', 5, '焦油', 2, NULL, NULL);
INSERT INTO formula VALUES (3, 3, '丝绸', 5, '帆布', 10, '麻绳', 5, '焦油', 3);
INSERT INTO formula VALUES (4, 4, '木材', 10, '铁钉', 5, '焦油', 2, NULL, NULL);
INSERT INTO formula VALUES (5, 5, '铁板', 5, '铆钉', 10, '焦油', 2, NULL, NULL);
INSERT INTO formula VALUES (6, 6, '木材', 8, '铁钉', 8, '焦油', 2, NULL, NULL);
INSERT INTO formula VALUES (7, 7, '铁板', 10, '铆钉', 15, '焦油', 3, NULL, NULL);
INSERT INTO formula VALUES (8, 8, '木材', 20, '铁钉', 10, '焦油', 4, NULL, NULL);
INSERT INTO formula VALUES (9, 9, '木材', 12, '麻绳', 6, '焦油', 2, NULL, NULL);
INSERT INTO formula VALUES (10, 10, '木材', 15, '铁板', 5, '铆钉', 10, '焦油', 3);

-- fsShip
INSERT INTO fsShip VALUES (1, 1, '平甲板型小型船体', '橡木板', 100000, 5, 300, 5000, '里斯本,伦敦');
INSERT INTO fsShip VALUES (2, 1, '通用小型船体  ', '铜板', 200000, 8, 500, 8000, '里斯本');
INSERT INTO fsShip VALUES (3, 2, '东亚大型船体', '柚木板', 500000, 15, 700, 300000, '泉州');
INSERT INTO fsShip VALUES (4, 2, '改良东亚大型船体', '铁板', 900000, 19, 900, 420000, '泉州');
INSERT INTO fsShip VALUES (5, 4, '大型二层桨船', '橡木板', 400000, 12, 800, 110000, '威尼斯,伊斯坦布尔');
INSERT INTO fsShip VALUES (6, 5, '平甲板型小型船体', '橡木板', 100000, 5, 300, 7000, '塞维利亚');

-- Gdata
INSERT INTO Gdata VALUES (1, 1, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0);
INSERT INTO Gdata VALUES (2, 1, 1, 4, 3, 3, 0, 0, 0, 1, 0, 0, 2);
INSERT INTO Gdata VALUES (3, 1, 2, 8, 6, 6, 0, 0, 0, 2, 0, 0, 4);
INSERT INTO Gdata VALUES (4, 1, 3, 12, 9, 9, 0, 0, 0, 3, 0, 0, 6);
INSERT INTO Gdata VALUES (5, 1, 4, 16, 12, 12, 0, 0, 0, 4, 0, 0, 8);
INSERT INTO Gdata VALUES (6, 1, 5, 20, 15, 15, 0, 0, 0, 5, 0, 0, 10);
INSERT INTO Gdata VALUES (7, 1, 6, 24, 18, 18, 0, 0, 0, 6, 0, 0, 12);
INSERT INTO Gdata VALUES (8, 1, 7, 28, 21, 21, 0, 0, 0, 7, 0, 0, 14);
INSERT INTO Gdata VALUES (9, 1, 8, 32, 24, 24, 0, 0, 0, 8, 0, 0, 16);
INSERT INTO Gdata VALUES (10, 2, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0);
INSERT INTO Gdata VALUES (11, 2, 1, 8, 2, 4, 0, 0, 1, 2, 2, 1, 4);
INSERT INTO Gdata VALUES (12, 2, 2, 16, 4, 8, 0, 0, 2, 4, 4, 2, 8);
INSERT INTO Gdata VALUES (13, 2, 3, 24, 6, 12, 0, 0, 3, 6, 6, 3, 12);
INSERT INTO Gdata VALUES (14, 2, 4, 32, 8, 16, 0, 0, 4, 8, 8, 4, 16);
INSERT INTO Gdata VALUES (15, 2, 5, 40, 10, 20, 0, 0, 5, 10, 10, 5, 20);
INSERT INTO Gdata VALUES (16, 2, 6, 48, 12, 24, 0, 0, 6, 12, 12, 6, 24);
INSERT INTO Gdata VALUES (17, 2, 7, 56, 14, 28, 0, 0, 7, 14, 14, 7, 28);
INSERT INTO Gdata VALUES (18, 2, 8, 64, 16, 32, 0, 0, 8, 16, 16, 8, 32);
INSERT INTO Gdata VALUES (19, 3, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0);
INSERT INTO Gdata VALUES (20, 3, 1, 8, 2, 4, 0, 0, 1, 1, 1, 0, 6);
INSERT INTO Gdata VALUES (21, 3, 2, 16, 4, 8, 0, 0, 2, 2, 2, 0, 12);
INSERT INTO Gdata VALUES (22, 3, 3, 24, 6, 12, 0, 0, 3, 3, 3, 0, 18);
INSERT INTO Gdata VALUES (23, 3, 4, 32, 8, 16, 0, 0, 4, 4, 4, 0, 24);
INSERT INTO Gdata VALUES (24, 3, 5, 40, 10, 20, 0, 0, 5, 5, 5, 0, 30);
INSERT INTO Gdata VALUES (25, 3, 6, 48, 12, 24, 0, 0, 6, 6, 6, 0, 36);
INSERT INTO Gdata VALUES (26, 3, 7, 56, 14, 28, 0, 0, 7, 7, 7, 0, 42);
INSERT INTO Gdata VALUES (27, 3, 8, 64, 16, 32, 0, 0, 8, 8, 8, 0, 48);
INSERT INTO Gdata VALUES (28, 4, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0);
INSERT INTO Gdata VALUES (29, 4, 1, 6, 2, 2, 1, 0, 1, 2, 2, 1, 3);
INSERT INTO Gdata VALUES (30, 4, 2, 12, 4, 4, 2, 0, 2, 4, 4, 2, 6);
INSERT INTO Gdata VALUES (31, 4, 3, 18, 6, 6, 3, 0, 3, 6, 6, 3, 9);
INSERT INTO Gdata VALUES (32, 4, 4, 24, 8, 8, 4, 0, 4, 8, 8, 4, 12);
INSERT INTO Gdata VALUES (33, 4, 5, 30, 10, 10, 5, 0, 5, 10, 10, 5, 15);
INSERT INTO Gdata VALUES (34, 4, 6, 36, 12, 12, 6, 0, 6, 12, 12, 6, 18);
INSERT INTO Gdata VALUES (35, 4, 7, 42, 14, 14, 7, 0, 7, 14, 14, 7, 21);
INSERT INTO Gdata VALUES (36, 4, 8, 48, 16, 16, 8, 0, 8, 16, 16, 8, 24);

-- Glimit
INSERT INTO Glimit VALUES (1, 1, 37, 29, 29, 5, 5, 5, 13, 5, 5, 21);
INSERT INTO Glimit VALUES (2, 2, 69, 21, 37, 5, 5, 13, 21, 21, 13, 37);
INSERT INTO Glimit VALUES (3, 3, 69, 21, 37, 5, 5, 13, 13, 13, 5, 53);
INSERT INTO Glimit VALUES (4, 4, 53, 21, 21, 13, 5, 13, 21, 21, 13, 29);

-- Glist
INSERT INTO Glist VALUES (0, '无', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0);
INSERT INTO Glist VALUES (1, '船体强化', 10, 0, 0, 0, 0, 0, 2, 0, 0, 0);
INSERT INTO Glist VALUES (2, '帆强化', 0, 8, 8, 0, 0, 0, 0, 0, 0, 0);
INSERT INTO Glist VALUES (3, '装甲强化', 0, 0, 0, 0, 0, 0, 5, 0, 0, 0);
INSERT INTO Glist VALUES (4, '仓库强化', 0, 0, 0, 0, 0, 0, 0, 0, 0, 15);

-- goods
INSERT INTO goods VALUES (1600001, '葡萄酒', '葡萄酒', 'ワイン', 'Wine', '里斯本交易所、塞维利亚交易所', 2);
INSERT INTO goods VALUES (1600002, '啤酒', '啤酒', 'ビール', 'Beer', '阿姆斯特丹交易所、伦敦交易所', 2);
INSERT INTO goods VALUES (1600003, '朗姆酒', '蘭姆酒', 'ラム酒', 'Rum', '生产', 2);
INSERT INTO goods VALUES (1600004, '秘藏古酒', '秘藏古酒', '秘蔵古酒', 'Vintage Spirits', '无', 2);
INSERT INTO goods VALUES (1600005, '奶酪', '乳酪', 'チーズ', 'Cheese', '阿姆斯特丹交易所', 1);
INSERT INTO goods VALUES (1600006, '火腿', '火腿', 'ハム', 'Ham', '塞维利亚交易所', 1);
INSERT INTO goods VALUES (1600007, '羊毛', '羊毛', '羊毛', 'Wool', '伦敦交易所', 3);
INSERT INTO goods VALUES (1600008, '金', '金', '金', 'Gold', '威尼斯交易所', 4);
INSERT INTO goods VALUES (1600009, '红宝石', '紅寶石', 'ルビー', 'Ruby', '伊斯坦布尔交易所', 5);

-- goodsType
INSERT INTO goodsType VALUES (1, '食品', 1);
INSERT INTO goodsType VALUES (2, '酒类', 1);
INSERT INTO goodsType VALUES (3, '纤维', 2);
INSERT INTO goodsType VALUES (4, '贵金属', 3);
INSERT INTO goodsType VALUES (5, '宝石', 4);

-- hull
INSERT INTO hull VALUES (1, '平甲板型小型船体', 5, 3, 3, 0, 1, 0, 0);
INSERT INTO hull VALUES (2, '东亚大型船体', 30, 0, 5, 0, 0, 2, 2);
INSERT INTO hull VALUES (3, '改良东亚大型船体', 40, 2, 8, 0, 0, 3, 3);
INSERT INTO hull VALUES (4, '大型二层桨船', 20, 0, 0, 3, 1, 1, 2);
INSERT INTO hull VALUES (5, '通用小型船体  ', 8, 2, 2, 0, 0, 1, 1);

-- items
INSERT INTO items VALUES (1, '细剑', '細劍', 'レイピア', 'Rapier', 5);
INSERT INTO items VALUES (2, '皮甲', '皮甲', 'レザーアーマー', 'Leather Armor', 1);
INSERT INTO items VALUES (3, '羽毛帽', '羽毛帽', '羽根帽子', 'Feathered Hat', 2);
INSERT INTO items VALUES (4, '外科医疗器具', '外科醫療器具', '外科医療器具', 'Surgical Tools', 7);

-- itemShop
INSERT INTO itemShop VALUES (1, 1, 5, 1, 0, 0, '全年代', '');
INSERT INTO itemShop VALUES (2, 4, 7, 1, 0, 1500, '全年代', '需投资');
INSERT INTO itemShop VALUES (3, 2, 1, 3, 0, 0, '全年代', '');
INSERT INTO itemShop VALUES (4, 1, 5, 3, 0, 0, '1550年以后', '');
INSERT INTO itemShop VALUES (5, 3, 2, 2, 0, 0, '全年代', '');
INSERT INTO itemShop VALUES (6, 2, 1, 4, 0, 0, '全年代', '');
INSERT INTO itemShop VALUES (7, 3, 2, 5, 0, 800, '全年代', '');
INSERT INTO itemShop VALUES (8, 4, 7, 7, 0, 0, '全年代', '');

-- itemType
INSERT INTO itemType VALUES (1, '身体防具', '身體防具', '体防具', 'Body Armor');
INSERT INTO itemType VALUES (2, '头部防具', '頭部防具', '頭防具', 'Headgear');
INSERT INTO itemType VALUES (5, '武器', '武器', '武器', 'Weapon');
INSERT INTO itemType VALUES (7, '消耗品', '消耗品', '消耗品', 'Consumable');

-- land
INSERT INTO land VALUES (1, 1, 0, '里斯本近郊', '里斯本近郊', 'リスボン近郊', 'Lisbon Outskirts', 'LAND001A', 'LAND001B');
INSERT INTO land VALUES (2, 3, 0, '伦敦近郊', '倫敦近郊', 'ロンドン近郊', 'London Outskirts', 'LAND002A', '');
INSERT INTO land VALUES (3, 7, 0, '开普敦内陆', '開普敦內陸', 'ケープ内陸', 'Cape Inland', 'LAND003A', 'LAND003B');
INSERT INTO land VALUES (4, 8, 0, '卡利卡特丛林', '卡利卡特叢林', 'カリカット密林', 'Calicut Jungle', '', '');

-- NCship
INSERT INTO NCship VALUES (1, 3, '抽奖：皇家宝箱 第188号');
INSERT INTO NCship VALUES (2, 5, '活动奖励（未实装）');

-- NT_build
INSERT INTO NT_build VALUES (1, '开拓本部', 1, 1, 0, 0, 0, 0, 5, 50, 1);
INSERT INTO NT_build VALUES (2, '住宅', 0, 1, 0, 0, 0, 0, 1, 100, 1);
INSERT INTO NT_build VALUES (17, '农田', 1, 1, 0, 10, 0, 0, 0, 0, 2);
INSERT INTO NT_build VALUES (18, '人造林', 0, 1, 0, 0, 5, 0, 0, 0, 2);
INSERT INTO NT_build VALUES (19, '牧场', 0, 1, 50, 8, 0, 0, 0, 0, 2);
INSERT INTO NT_build VALUES (20, '矿山', 0, 1, 50, 0, 10, 0, 0, 0, 3);
INSERT INTO NT_build VALUES (45, '造船厂', 0, 1, 200, 0, 5, 10, 0, 0, 3);
INSERT INTO NT_build VALUES (46, '银行', 0, 1, 200, 0, 0, 5, 10, 0, 4);
INSERT INTO NT_build VALUES (48, '书库', 0, 1, 100, 0, 0, 10, 5, 0, 4);

-- NT_good
INSERT INTO NT_good VALUES (1, '2', '小麦', 0, 10, 0, 0, 0, 1, '食品', 1, 1, 1, 1, 1, 1, 1, 1);
INSERT INTO NT_good VALUES (2, '2', '荞麦', 0, 10, 0, 0, 0, 1, '食品', 0, 1, 1, 1, 1, 1, 1, 1);
INSERT INTO NT_good VALUES (3, '1', '烟草', 100, 20, 0, 0, 0, 2, '嗜好品', 1, 0, 0, 1, 1, 0, 0, 0);
INSERT INTO NT_good VALUES (4, '3', '羊毛', 50, 8, 0, 0, 0, 1, '纤维', 1, 1, 1, 1, 1, 1, 1, 1);
INSERT INTO NT_good VALUES (5, '5', '铁矿石', 50, 0, 10, 0, 0, 1, '矿石', 1, 1, 1, 1, 1, 1, 1, 1);
INSERT INTO NT_good VALUES (6, '9', '航海图', 300, 0, 5, 15, 10, 3, '杂货', 1, 1, 1, 1, 1, 1, 1, 1);

-- origSkill
INSERT INTO origSkill VALUES (0, 0, '无', 0, 0, 0, 0, 0, 0, '', 0, '', 0, '', 0, NULL, NULL, 1, 1);
INSERT INTO origSkill VALUES (1, 1, '阻止直击', 0, 0, 0, 0, 0, 5, '铁板', 10, '铆钉', 20, '焦油', 5, NULL, NULL, 1, 0);
INSERT INTO origSkill VALUES (2, 1, '肉搏战回避', 0, 0, 0, 1, 0, 0, '软木', 8, '铜钉', 12, '亚麻布', 6, '船匠工具', 1, 1, 0);
INSERT INTO origSkill VALUES (3, 2, '急速回头', 0, 0, 0, 2, 0, 0, '舵轮', 1, '麻绳', 15, '焦油', 5, NULL, NULL, 1, 1);
INSERT INTO origSkill VALUES (4, 2, '紧急修理', 20, 0, 0, 0, 0, 0, '木材', 30, '铁钉', 20, '焦油', 10, '船匠工具', 2, 0, 1);

-- proLimit
INSERT INTO proLimit VALUES (1, 1, 30, 40, 40, 10, 5, 5, 10, 10, 5, 30);
INSERT INTO proLimit VALUES (2, 2, 45, 50, 50, 12, 5, 6, 15, 20, 10, 60);
INSERT INTO proLimit VALUES (3, 3, 60, 60, 60, 15, 5, 8, 20, 30, 15, 90);

-- proList
INSERT INTO proList VALUES (1, '耐久度', 0, 0, '0', 0, 0, 0, 0);
INSERT INTO proList VALUES (2, '纵帆', 0, 0, '0', 0, 0, 0, 0);
INSERT INTO proList VALUES (3, '横帆', 0, 0, '0', 0, 0, 0, 0);
INSERT INTO proList VALUES (4, '划桨力', 0, 0, '0', 0, 0, 0, 0);
INSERT INTO proList VALUES (5, '转向', 0, 0, '0', 0, 0, 0, 0);
INSERT INTO proList VALUES (6, '抗浪', 0, 0, '0', 0, 0, 0, 0);
INSERT INTO proList VALUES (7, '装甲', 0, 0, '0', 0, 0, 0, 0);
INSERT INTO proList VALUES (8, '船员室', 0, 0, '0', 0, 0, 0, 0);
INSERT INTO proList VALUES (9, '炮室', 0, 0, '0', 0, 0, 0, 0);
INSERT INTO proList VALUES (10, '仓库', 0, 0, '0', 0, 0, 0, 0);

-- punish
INSERT INTO punish VALUES (1, 5, -3, -3, -3, -2, -2, -2, -2, -2, -2, -1, -1, -1, -1, -1, -1, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, -1, -1, -1, -1, -1, -1, -2, -2, -2, -2, -2, -2, -3, -3, -3);
INSERT INTO punish VALUES (2, 6, -4, -3, -3, -3, -3, -3, -2, -2, -2, -2, -2, -1, -1, -1, -1, -1, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, -1, -1, -1, -1, -1, -2, -2, -2, -2, -2, -3, -3, -3, -3, -3, -4);
INSERT INTO punish VALUES (3, 7, -4, -4, -4, -3, -3, -3, -3, -3, -2, -2, -2, -2, -1, -1, -1, -1, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, -1, -1, -1, -1, -2, -2, -2, -2, -3, -3, -3, -3, -3, -4, -4, -4);
INSERT INTO punish VALUES (4, 8, -5, -5, -4, -4, -4, -4, -3, -3, -3, -2, -2, -2, -2, -1, -1, -1, -1, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, -1, -1, -1, -1, -2, -2, -2, -2, -3, -3, -3, -4, -4, -4, -4, -5, -5);
INSERT INTO punish VALUES (5, 9, -6, -5, -5, -5, -4, -4, -4, -3, -3, -3, -3, -2, -2, -2, -1, -1, -1, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, -1, -1, -1, -2, -2, -2, -3, -3, -3, -3, -4, -4, -4, -5, -5, -5, -6);
INSERT INTO punish VALUES (6, 10, -6, -6, -6, -5, -5, -5, -4, -4, -4, -3, -3, -3, -2, -2, -2, -1, -1, -1, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, -1, -1, -1, -2, -2, -2, -3, -3, -3, -4, -4, -4, -5, -5, -5, -6, -6, -6);
INSERT INTO punish VALUES (7, 11, -7, -6, -6, -6, -5, -5, -5, -4, -4, -4, -3, -3, -2, -2, -2, -1, -1, -1, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, -1, -1, -1, -2, -2, -2, -3, -3, -4, -4, -4, -5, -5, -5, -6, -6, -6, -7);
INSERT INTO punish VALUES (8, 12, -8, -7, -7, -6, -6, -6, -5, -5, -4, -4, -4, -3, -3, -2, -2, -2, -1, -1, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, -1, -1, -2, -2, -2, -3, -3, -4, -4, -4, -5, -5, -6, -6, -6, -7, -7, -8);
INSERT INTO punish VALUES (9, 13, -8, -8, -7, -7, -6, -6, -6, -5, -5, -4, -4, -3, -3, -3, -2, -2, -1, -1, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, -1, -1, -2, -2, -3, -3, -3, -4, -4, -5, -5, -6, -6, -6, -7, -7, -8, -8);
INSERT INTO punish VALUES (10, 14, -9, -8, -8, -7, -7, -7, -6, -6, -5, -5, -4, -4, -3, -3, -2, -2, -1, -1, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, -1, -1, -2, -2, -3, -3, -4, -4, -5, -5, -6, -6, -7, -7, -7, -8, -8, -9);
INSERT INTO punish VALUES (11, 15, -10, -9, -9, -8, -8, -7, -7, -6, -6, -5, -5, -4, -4, -3, -3, -2, -2, -1, -1, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, -1, -1, -2, -2, -3, -3, -4, -4, -5, -5, -6, -6, -7, -7, -8, -8, -9, -9, -10);
INSERT INTO punish VALUES (12, 16, -10, -10, -9, -9, -8, -8, -7, -6, -6, -5, -5, -4, -4, -3, -3, -2, -2, -1, -1, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, -1, -1, -2, -2, -3, -3, -4, -4, -5, -5, -6, -6, -7, -8, -8, -9, -9, -10, -10);
INSERT INTO punish VALUES (13, 17, -11, -10, -10, -9, -9, -8, -7, -7, -6, -6, -5, -5, -4, -3, -3, -2, -2, -1, -1, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, -1, -1, -2, -2, -3, -3, -4, -5, -5, -6, -6, -7, -7, -8, -9, -9, -10, -10, -11);
INSERT INTO punish VALUES (14, 18, -12, -11, -10, -10, -9, -9, -8, -7, -7, -6, -6, -5, -4, -4, -3, -3, -2, -1, -1, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, -1, -1, -2, -3, -3, -4, -4, -5, -6, -6, -7, -7, -8, -9, -9, -10, -10, -11, -12);
INSERT INTO punish VALUES (15, 19, -12, -12, -11, -10, -10, -9, -8, -8, -7, -6, -6, -5, -5, -4, -3, -3, -2, -1, -1, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, -1, -1, -2, -3, -3, -4, -5, -5, -6, -6, -7, -8, -8, -9, -10, -10, -11, -12, -12);
INSERT INTO punish VALUES (16, 20, -13, -12, -12, -11, -10, -10, -9, -8, -8, -7, -6, -6, -5, -4, -4, -3, -2, -2, -1, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, -1, -2, -2, -3, -4, -4, -5, -6, -6, -7, -8, -8, -9, -10, -10, -11, -12, -12, -13);

-- region
INSERT INTO region VALUES (1, '伊比利亚', '里斯本');
INSERT INTO region VALUES (2, '北欧', '伦敦');
INSERT INTO region VALUES (3, '意大利', '威尼斯');
INSERT INTO region VALUES (4, '奥斯曼', '伊斯坦布尔');
INSERT INTO region VALUES (5, '东亚', '泉州');

-- seaArea
INSERT INTO seaArea VALUES (1, '伊比利亚西海', '伊比利亞西海', 'イベリア西岸', 'Off West Iberia', '15100,3000', 22, 112);
INSERT INTO seaArea VALUES (2, '北海', '北海', '北海', 'North Sea', '16250,1900', 10, 150);
INSERT INTO seaArea VALUES (3, '西地中海', '西地中海', '西地中海', 'Western Mediterranean', '300,3150', 70, 160);
INSERT INTO seaArea VALUES (4, '阿拉伯海', '阿拉伯海', 'アラビア海', 'Arabian Sea', '4400,4700', 45, 135);

-- work
INSERT INTO work VALUES (1, '冒', '考古学者', 6, 0, 0, 6, '考古学', '考古学 宗教学 开锁', '考古学者的证明', '考古学者的工具', '', '10000', '');
INSERT INTO work VALUES (2, '冒', '探险家', 5, 0, 0, 5, '测量', '测量 地理学 生存', '', '', '', '0', '初始职业');
INSERT INTO work VALUES (3, '商', '会计师', 0, 6, 0, 6, '会计', '会计 保管 社交', '会计师的证明', '商会的账本', '', '20000', '');
INSERT INTO work VALUES (4, '战', '炮术家', 0, 0, 7, 7, '炮术', '炮术 弹道学 火药学', '', '讨伐海盗', '', '30000', '');
INSERT INTO work VALUES (5, '', '未开放职业', 0, 0, 0, 0, '', '', '', '', '', '', '');

-- ship
INSERT INTO ship VALUES (1, 1, '轻型卡拉维尔', '輕型卡拉維爾', 'ライトキャラベル', 1, 1, 1, 1, 1, 0, 1, 1, 1, 120, 180, 120, 0, 12, 8, 4, 6, 20, 6, 74, 1, 4, 0, 0, 5, 1, 1, 1, 0, 0, ',1,3,', 'ship1', 1, 2, 3000, '伊比利亚,北欧', 0, '初级学校结业纪念赠送的适合探险的卡拉维尔帆船。缺乏扩张性，但基本性能较高。', 100, 'QXKLWE', 'Light Caravel');
INSERT INTO ship VALUES (2, 2, '大型福船', '大型福船', '大型福船', 1, 20, 30, 25, 3, 0, 3, 2, 2, 650, 150, 260, 0, 6, 14, 18, 40, 180, 60, 660, 2, 20, 2, 2, 10, 1, 1, 2, 1, 0, ',2,4,', 'ship2', 18, 8, 250000, '东亚', 700, '东亚的大型商船，仓库宽敞。', 900, 'DXFC', 'Large Fuchuan');
INSERT INTO ship VALUES (3, 3, '改良太阳王号', '改良太陽王號', '改良ソレイユロワイヤル', 1, 30, 20, 45, 2, 0, 3, 3, 3, 900, 160, 300, 0, 8, 16, 30, 90, 400, 100, 500, 2, 40, 4, 4, 12, 1, 0, 3, 2, 188, ',1,2,', 'ship3', 0, 10, 0, '', 0, '抽奖获得的强大战列舰。', 1000, 'GLTYWH', 'Improved Soleil Royal');
INSERT INTO ship VALUES (4, 4, '加莱赛战船', '加萊賽戰船', 'ガレアス', 1, 10, 15, 22, 4, 1, 2, 3, 1, 420, 120, 110, 8, 9, 10, 14, 60, 220, 40, 240, 1, 16, 1, 1, 8, 0, 1, 1, 0, 0, ',4,', 'ship4', 12, 6, 90000, '意大利,奥斯曼,伊比利亚', 1000, '地中海的大型桨帆战船，兼用划桨与帆。', 500, 'JLSZC', 'Galleass');
INSERT INTO ship VALUES (5, 5, '试作快速帆船', '※', '※', 0, 5, 5, 5, 1, 0, 1, 1, 1, 150, 190, 130, 0, 13, 9, 5, 8, 24, 8, 88, 1, 4, 0, 0, 5, 1, 1, 1, 0, 0, ',3,', 'ship5', 3, 3, 6000, '伊比利亚', 300, '尚未实装的试作船。', 120, 'SZKSFC', 'Prototype Clipper');

-- shipSkill
INSERT INTO shipSkill VALUES (1, 1, '急速回头');
INSERT INTO shipSkill VALUES (2, 1, '紧急修理');
INSERT INTO shipSkill VALUES (3, 2, '紧急修理');
INSERT INTO shipSkill VALUES (4, 2, '仓库管理');
INSERT INTO shipSkill VALUES (5, 3, '阻止直击');
INSERT INTO shipSkill VALUES (6, 3, '炮击强化');
INSERT INTO shipSkill VALUES (7, 4, '肉搏战回避');
INSERT INTO shipSkill VALUES (8, 4, '划桨强化');

-- shipType
INSERT INTO shipType VALUES (1, '卡拉维尔型');
INSERT INTO shipType VALUES (2, '盖伦型');
INSERT INTO shipType VALUES (3, '中式帆船型');
INSERT INTO shipType VALUES (4, '桨帆船型');

-- skill
INSERT INTO skill VALUES (100, '侦察', '宠物在航海中警戒四周，能提前发现敌船。');
INSERT INTO skill VALUES (101, '捕鱼', '宠物在航海中捕到鱼，补充食物。');
INSERT INTO skill VALUES (102, '模仿', '宠物模仿人声，偶尔让酒馆的客人开心。');
INSERT INTO skill VALUES (103, '捕鼠', '宠物捕捉船上的老鼠，减少食物损失。');
INSERT INTO skill VALUES (1, '测量', '能测出船的当前位置，提高航海士的航行效率。');
INSERT INTO skill VALUES (2, '航行技术', '减少航行时食物和水的消耗。');
INSERT INTO skill VALUES (3, '补给', '在港口补给时降低物资价格。');
INSERT INTO skill VALUES (4, '钓鱼', '航行中可以钓到鱼类食材。');
INSERT INTO skill VALUES (5, '救助', '在海上救起遇难者的成功率上升。');
INSERT INTO skill VALUES (6, '会计', '交易时减少税金。');
INSERT INTO skill VALUES (7, '社交', '与酒馆和宫廷人物交涉时更有利。');
INSERT INTO skill VALUES (8, '商品知识', '能看到更多交易品的行情。');
INSERT INTO skill VALUES (9, '炮术', '炮击的命中率和伤害上升。');
INSERT INTO skill VALUES (10, '操舵', '提高船的转向能力。');
INSERT INTO skill VALUES (11, '剑术', '白兵战的攻击力上升。');
INSERT INTO skill VALUES (12, '统率', '白兵战中船员的士气不易下降。');
INSERT INTO skill VALUES (13, '修理', '航行中修理船的耐久度。');
INSERT INTO skill VALUES (14, '回避', '躲开炮弹和刀剑的几率上升。');
INSERT INTO skill VALUES (15, '警戒', '降低遭遇袭击的几率。');
INSERT INTO skill VALUES (16, '语言学', '能与讲其他语言的人交谈。');
INSERT INTO skill VALUES (17, '考古学', '能辨认遗迹和古代文物。');
INSERT INTO skill VALUES (18, '生物学', '能辨认动植物类的发现物。');
INSERT INTO skill VALUES (19, '搜索', '在陆地上找到隐藏物品的几率上升。');
INSERT INTO skill VALUES (20, '速射', '缩短炮弹的装填时间。');

-- partFormula
INSERT INTO partFormula VALUES (1, 1, '帆布×10 麻绳×5 焦油×2');
INSERT INTO partFormula VALUES (2, 5, '铁板×5 铆钉×10 焦油×2');

-- proLimit2
INSERT INTO proLimit2 VALUES (1, 1, 40, 50, 50, 12, 6, 6, 12, 12, 6, 40);
INSERT INTO proLimit2 VALUES (2, 2, 60, 65, 65, 15, 6, 8, 18, 25, 12, 80);
INSERT INTO proLimit2 VALUES (3, 3, 80, 80, 80, 18, 6, 10, 25, 40, 20, 120);

-- uper
INSERT INTO uper VALUES (1, 'ship1', '示例服', '水手甲');
INSERT INTO uper VALUES (2, 'ship2', '示例服', '船匠乙');

-- part
INSERT INTO part VALUES (1, '纵帆帆布', '縱帆帆布', '縦帆用帆布', 'Fore-aft Canvas', 1, 2, 0, 0, 3, 0, 0, 5, 0, 0, 'pt1');
INSERT INTO part VALUES (2, '横帆帆布', '橫帆帆布', '横帆用帆布', 'Square Canvas', 1, 3, 0, 0, 3, 0, 0, 5, 0, 0, 'pt2');
INSERT INTO part VALUES (3, '高级帆布', '高級帆布', '高級帆布', 'Fine Canvas', 1, 2, 3, 0, 2, 2, 0, 4, 4, 0, 'pt3');
INSERT INTO part VALUES (4, '舵轮改良', '舵輪改良', '舵輪改良', 'Improved Helm', 1, 5, 0, 0, 1, 0, 0, 1, 0, 0, 'pt4');
INSERT INTO part VALUES (5, '炮门加固', '砲門加固', '砲門補強', 'Port Reinforcement', 2, 1, 0, 0, 5, 0, 0, 10, 0, 0, 'pt5');
INSERT INTO part VALUES (6, '防浪板', '防浪板', '波除け板', 'Wave Guard', 2, 6, 0, 0, 1, 0, 0, 2, 0, 0, 'pt6');
INSERT INTO part VALUES (7, '装甲板', '裝甲板', '装甲板', 'Armour Plate', 3, 7, 0, 0, 2, 0, 0, 3, 0, 0, 'pt7');
INSERT INTO part VALUES (8, '船舱扩建', '船艙擴建', '船倉拡張', 'Hold Extension', 3, 10, 1, 0, 10, -5, 0, 20, -5, 0, 'pt8');
INSERT INTO part VALUES (9, '划桨强化', '划槳強化', '櫂強化', 'Oar Upgrade', 3, 4, 0, 0, 1, 0, 0, 2, 0, 0, 'pt9');
INSERT INTO part VALUES (10, '炮室扩建', '砲室擴建', '砲室拡張', 'Gun Deck Extension', 3, 9, 0, 10, 2, 0, -5, 4, 0, -5, 'pt10');

-- m_astronomy
INSERT INTO m_astronomy VALUES (1, 15200, 2600, 6, 0, '北极星观测点');
INSERT INTO m_astronomy VALUES (2, 2600, 6000, 6, 0, '南十字星观测点');

-- m_fishing
INSERT INTO m_fishing VALUES (1, 15200, 2400, 6, 0, '鳕鱼渔场');
INSERT INTO m_fishing VALUES (2, 1200, 3500, 6, 0, '金枪鱼渔场');

-- m_research
INSERT INTO m_research VALUES (1, 14800, 3600, 0, 0, '海流');
INSERT INTO m_research VALUES (2, 3200, 5200, 0, 0, '海底');

-- m_salvage
INSERT INTO m_salvage VALUES (1, 14800, 2600, 6, 0, '沉没的商船');
INSERT INTO m_salvage VALUES (2, 14600, 3000, 6, 0, NULL);
INSERT INTO m_salvage VALUES (3, 2000, 3600, 6, 0, '古代战舰残骸');

-- m_weather
INSERT INTO m_weather VALUES (1, 14700, 2300, 6, 0, '大西洋风暴');
INSERT INTO m_weather VALUES (2, 5600, 4200, 6, 0, '季风');

-- color
INSERT INTO color VALUES (1, 255, 140, 0);
INSERT INTO color VALUES (2, 255, 200, 120);
INSERT INTO color VALUES (3, 0, 200, 255);
INSERT INTO color VALUES (4, 180, 240, 255);
INSERT INTO color VALUES (5, 128, 0, 128);
INSERT INTO color VALUES (6, 255, 255, 255);
INSERT INTO color VALUES (7, 255, 255, 0);
INSERT INTO color VALUES (8, 255, 255, 180);

-- map
INSERT INTO map VALUES (1, '', '', '');
INSERT INTO map VALUES (2, '古老的航海图', '打捞沉船:北海', '考古学(3)');
INSERT INTO map VALUES (3, '褪色的藏宝图', '宝箱:加勒比海', '财宝鉴定(4)');
INSERT INTO map VALUES (4, '羊皮纸星图', '酒馆:里斯本', '天文学(2)');

-- petskill
INSERT INTO petskill VALUES (1, 1, 100, '侦察', 1, 0, '海鸥');
INSERT INTO petskill VALUES (2, 1, 101, '捕鱼', 3, 50, '海鸥');
INSERT INTO petskill VALUES (3, 2, 102, '模仿', 1, 0, '鹦鹉');
INSERT INTO petskill VALUES (4, 2, 100, '侦察', 5, 100, '鹦鹉');
INSERT INTO petskill VALUES (5, 3, 103, '捕鼠', 1, 0, '猫');

-- pet
INSERT INTO pet VALUES (1, '海鸥', '白/灰', '驯服海鸟', 1, '鱼肉干', '烤沙丁鱼');
INSERT INTO pet VALUES (2, '鹦鹉', '红/绿/蓝', '驯服海鸟', 2, '坚果', '热带水果');
INSERT INTO pet VALUES (3, '猫', '黑/白/三色', '', 1, '牛奶', '鱼肉干');

-- crewEquip
INSERT INTO crewEquip VALUES (1, '望远镜台', '望遠鏡台', '望遠鏡台', 'Telescope Stand', '冒险', 0, 0, 0, 0, 0, 10, '高层监视台', '航行', 2, '无', 0, '无', 0, '高处设置的望远镜架。', '视认范围扩大', '里斯本 造船厂', 1, 1);
INSERT INTO crewEquip VALUES (2, '快速帆索', '快速帆索', '快速帆索', 'Quick Rigging', '冒险', 3, 3, 1, 0, 0, 5, '急加速', '航行', 3, '物品', 1, '无', 0, '轻便的帆索，便于快速收放。', '一段时间内航速上升', '任务「风之道」', 1, 1);
INSERT INTO crewEquip VALUES (3, '暗格仓库', '暗格倉庫', '隠し倉庫', 'Hidden Hold', '交易', 0, 0, 0, 0, 0, 20, '伪装仓库', '交易', 2, '生产', 1, '无', 0, '船底的隐藏仓库。', '被掠夺时货物损失减少', '塞维利亚 造船厂', 1, 2);
INSERT INTO crewEquip VALUES (4, '重型炮架', '重型砲架', '重砲架', 'Heavy Gun Carriage', '战斗', 0, 0, -1, 0, 5, 30, '重量炮击', '炮击战', 4, '特殊弹', 2, '无', 0, '能承受大口径火炮的炮架。', '炮击伤害上升', '伦敦 造船厂', 1, 3);
INSERT INTO crewEquip VALUES (5, '白兵护网', '白兵護網', '白兵防護網', 'Boarding Net', '战斗', 0, 0, 0, 0, 2, 15, '肉搏战回避', '白兵战', 3, '甲板战', 2, '收夺', 1, '挂在舷侧的防护网。', '白兵战受到的伤害减少', '威尼斯 造船厂', 1, 3);
INSERT INTO crewEquip VALUES (6, '旧式炮架', '舊式砲架', '旧式砲架', 'Old Gun Carriage', '战斗', 0, 0, 0, 0, 1, 10, '重量炮击', '炮击战', 2, '无', 0, '无', 0, '已经淘汰的炮架。', '炮击伤害略升', '已停止配布', 0, 3);
INSERT INTO crewEquip VALUES (7, '※', '試作帆索', '試作帆索', 'Prototype Rigging', '冒险', 1, 1, 0, 0, 0, 5, '急加速', '航行', 1, '无', 0, '无', 0, '试作中的帆索。', '航速略升', '测试服', 1, 1);

-- crewType
INSERT INTO crewType VALUES (1, '航海员');
INSERT INTO crewType VALUES (2, '商务员');
INSERT INTO crewType VALUES (3, '战斗员');

-- starSurvey
INSERT INTO starSurvey VALUES (1, 1, '观测', '观测大熊座的七颗星', 10, '星空的指引', '', '任务', '');
INSERT INTO starSurvey VALUES (2, 1, '记录', '记录北斗的位置', 20, '', '夜间于北海观测', '无', '');
INSERT INTO starSurvey VALUES (3, 4, '观测', '寻找北极星', 30, '羊皮纸星图', '', '地图', '北极星');
INSERT INTO starSurvey VALUES (4, 2, '观测', '于南半球观测十字星', 20, '', '', '无', '');
INSERT INTO starSurvey VALUES (5, 3, '记录', '记录狮子座的轩辕十四', 15, '', '黄道附近', '无', '');

-- discovery
INSERT INTO discovery VALUES (1, '贝伦塔', '貝倫塔', 'ベレンの塔', 'Belem Tower', 1, 1, 2, 1, '任务', NULL, '探寻河口的白塔|古塔的传说', '', '守护特茹河口的白色石塔，曾是出航船只最后看到的故乡景色。', '', 20, 2);
INSERT INTO discovery VALUES (2, '圣母大教堂', '聖母大教堂', '聖母大聖堂', 'Cathedral of Our Lady', 1, 2, 3, 1, '任务', NULL, '大教堂的钟声', '圣母像', '高耸的尖塔与彩色玻璃令人叹为观止。', '', 35, 3);
INSERT INTO discovery VALUES (3, '北海的沉船宝藏', '北海的沉船寶藏', '北海の沈没船の財宝', 'Treasure of the North Sea Wreck', 1, 6, 4, 8, '地图', 2, '', '古金币', '沉睡在冰冷海底的商船货物。', '北海沉船', 60, 4);
INSERT INTO discovery VALUES (4, '海盗的金币', '海盜的金幣', '海賊の金貨', 'Pirate Gold', 1, 6, 3, 12, '地图', 3, '', '', '加勒比海盗埋藏的金币。', '海盗洞窟', 45, 3);
INSERT INTO discovery VALUES (5, '极光', '極光', 'オーロラ', 'Aurora', 1, 19, 4, 8, '视认', NULL, '极光之下', '', '北方夜空中舞动的光幕。', '', 50, 4);
INSERT INTO discovery VALUES (6, '夸嘎斑马', '斑驢', 'クアッガ', 'Quagga', 1, 12, 3, 2, '视认', NULL, '', '', '栖息于南非干燥地区，前半身有斑马般的条纹。', '', 30, 3);
INSERT INTO discovery VALUES (7, '金枪鱼', '鮪魚', 'マグロ', 'Tuna', 1, 14, 1, 1, '钓鱼', NULL, '', '', '洄游于大洋的大型鱼类。', '', 5, 1);
INSERT INTO discovery VALUES (8, '北极星', '北極星', '北極星', 'Polaris', 1, 18, 2, 22, '地图', 4, '', '', '几乎不动的北方之星，航海者的指引。', '', 25, 2);
INSERT INTO discovery VALUES (9, '未实装的遗物', '未實裝的遺物', '未実装の遺物', 'Unreleased Relic', 0, 3, 5, 34, '地下城', NULL, '', '', '尚未开放的发现物。', '', 0, 0);
INSERT INTO discovery VALUES (10, '黄金面具', '黃金面具', '黄金の仮面', '※', 1, 5, 5, 19, '任务', NULL, '黄金国的传说', '', '印加工匠打造的黄金面具。', '', 80, 5);

-- paneling
INSERT INTO paneling VALUES (1, '橡木板', 10, 0, 0, 0, 0, 1, 2, 'p1');
INSERT INTO paneling VALUES (2, '柚木板', 15, -2, -2, 0, 0, 1, 3, 'p2');
INSERT INTO paneling VALUES (3, '铁板', 20, -5, -5, 0, -1, 2, 6, 'p3');
INSERT INTO paneling VALUES (4, '铜板', 12, 2, 2, 0, 0, 2, 4, 'p4');

-- star
INSERT INTO star VALUES (1, '大熊座', '大熊座', 'おおぐま座', 'Ursa Major', '北天');
INSERT INTO star VALUES (2, '南十字座', '南十字座', 'みなみじゅうじ座', 'Crux', '南天');
INSERT INTO star VALUES (3, '狮子座', '獅子座', 'しし座', 'Leo', '黄道');
INSERT INTO star VALUES (4, '小熊座', '小熊座', 'こぐま座', 'Ursa Minor', '北天');

-- trans
INSERT INTO trans VALUES (1, '卡拉克帆船', '卡拉克帆船', 'キャラック', 'Carrack', '船只名称');
INSERT INTO trans VALUES (2, '盖伦帆船', '蓋倫帆船', 'ガレオン', 'Galleon', '船只名称');
INSERT INTO trans VALUES (3, '葡萄酒', '葡萄酒', 'ワイン', 'Wine', '交易品');
INSERT INTO trans VALUES (4, '啤酒', '啤酒', 'ビール', 'Beer', '交易品');
INSERT INTO trans VALUES (5, '细剑', '細劍', 'レイピア', 'Rapier', '装备品');
INSERT INTO trans VALUES (6, '狮子船首像', '獅子船首像', '獅子の船首像', 'Lion Figurehead', '船体装饰');
INSERT INTO trans VALUES (7, '三角帆', '三角帆', 'ラテンセイル', 'Lateen Sail', '辅助帆');
INSERT INTO trans VALUES (8, '猫', '貓', '猫', 'Cat', '宠物');

-- equip
INSERT INTO equip VALUES ('0512345', '长剑', '長劍', 'ロングソード', 'Long Sword', 1, '武器', 14, 0, 0, 0, 40, '剑', '无', '无', '剑术(1)', '不限', '无', '无', '不限', '无', 'e0512345', 1);
INSERT INTO equip VALUES ('0512346', '细剑', '細劍', 'レイピア', 'Rapier', 1, '武器', 11, 0, 2, 0, 35, '剑', '无', '无', '剑术(1) 应用剑术(1)', '男', '冒险 10', '无', '战斗', '无', 'e0512346', 1);
INSERT INTO equip VALUES ('0512349', '火绳枪', '火繩槍', '火縄銃', 'Matchlock', 1, '武器', 18, 0, 0, 0, 30, '火枪', '射击(2)', '无', '射击(1)', '不限', '战斗 100', '无', '战斗', '无', 'e0512349', 1);
INSERT INTO equip VALUES ('0300001', '圆盾', '圓盾', 'ラウンドシールド', 'Round Shield', 1, '手部', 0, 8, 0, 0, 50, '无', '防御(1)', '无', '防御(1)', '不限', '无', '无', '不限', '无', 'e0300001', 2);
INSERT INTO equip VALUES ('0100001', '航海士外套', '航海士外套', '航海士のコート', 'Navigators Coat', 1, '身体', 0, 6, 3, 0, 60, '无', '无', '航行速度上升(1)', '测量(1) 航行技术(1)', '男', '冒险 50', '无', '探险', '无', 'e0100001', 2);
INSERT INTO equip VALUES ('0100002', '贵妇礼服', '貴婦禮服', '貴婦人のドレス', 'Ladys Gown', 1, '身体', 0, 3, 20, 0, 40, '无', '无', '交易购买量增加(5%)', '社交(1)', '女', '商业 50', '骑士', '交易', '无', 'e0100002', 3);
INSERT INTO equip VALUES ('0200001', '三角帽', '三角帽', 'トリコーン', 'Tricorne', 1, '头部', 0, 2, 4, 1, 30, '无', '无', '无', '统率(1)', '不限', '无', '无', '战斗', '无', 'e0200001', 3);
INSERT INTO equip VALUES ('0500001', '护身符', '護身符', '護符', 'Amulet', 1, '首饰', 0, 1, 0, 0, 99, '无', '警戒(1)', '无', '警戒(1)', '不限', '无', '无', '不限', '无', 'e0500001', 4);
INSERT INTO equip VALUES ('0512347', '旧长剑', '舊長劍', '古いロングソード', 'Old Long Sword', 0, '武器', 10, 0, 0, 0, 20, '剑', '无', '无', '剑术(1)', '不限', '无', '无', '不限', '无', 'e0512347', 1);
INSERT INTO equip VALUES ('0512348', '※', '試作短劍', '試作短剣', 'Prototype Dagger', 1, '武器', 8, 0, 0, 0, 20, '剑', '无', '无', '剑术(1)', '不限', '无', '无', '不限', '无', 'e0512348', 1);

-- quest
INSERT INTO quest VALUES (1, 1, '冒险', '探寻河口的白塔', 1, '探尋河口的白塔', '河口の白い塔を探せ', 'The White Tower by the River', 1, 1, 1, 1, 1, '发现', '里斯本', '冒险家公会职员', 2, '地理学(2)', '伊比利亚', '30天', '500', '3000', '听说特茹河口有一座白色的石塔，去确认一下吧。', NULL, '', '', '', '', '葡萄牙', '', '', '', '', '', '', '', '120/80', '是', '贝伦塔', '貝倫塔', 'ベレンの塔', 'Belem Tower', '史迹', '200/150', '', '', '', '', '', '', '');
INSERT INTO quest VALUES (2, 2, '冒险', '古塔的传说', 1, '古塔的傳說', '古塔の伝説', 'Legend of the Old Tower', 1, 1, 1, 1, 1, '调查', '塞维利亚', '老学者', 3, '考古学(3)', '伊比利亚', '60天', '800', '5000', '调查白塔建造的由来。', 500, '', '', '', '', '', '', '探寻河口的白塔', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '');
INSERT INTO quest VALUES (3, 3, '冒险', '大教堂的钟声', 1, '大教堂的鐘聲', '大聖堂の鐘の音', 'Bells of the Cathedral', 1, 1, 1, 1, 1, '发现', '威尼斯', '冒险家公会职员', 3, '宗教学(3)', '意大利', '45天', '600', '4000', '寻找钟声传来的大教堂。', NULL, '', '', '', '', '', '', '', '', '', '', '', '', '', '是', '圣母大教堂', '聖母大教堂', '聖母大聖堂', 'Cathedral of Our Lady', '宗教建筑', '', '', '', '', '', '', '', '');
INSERT INTO quest VALUES (4, 4, '冒险', '驯服海鸟', 1, '馴服海鳥', '海鳥を手なずけろ', 'Taming the Seabird', 1, 1, 1, 1, 1, '调查', '伦敦', '驯兽师', 1, '驯养(1)', '北欧', '20天', '100', '1000', '在港口附近驯服一只海鸥。', NULL, '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '驯兽师的口哨', '', '', '', '', '');
INSERT INTO quest VALUES (5, 5, '冒险', '考古学者的工具', 1, '考古學者的工具', '考古学者の道具', 'The Archaeologist''s Tools', 1, 1, 1, 1, 1, '收集', '阿姆斯特丹', '大学教授', 2, '考古学(2)', '北欧', '30天', '300', '2000', '收集发掘用的工具。', NULL, '', '', '', '', '', '冒险类职业', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '考古学者的证明', '', '', '', '', '');
INSERT INTO quest VALUES (6, 6, '交易', '商会的账本', 1, '商會的帳本', '商会の帳簿', 'The Guild Ledger', 1, 1, 1, 1, 1, '运送', '伦敦', '商会会长', 2, '会计(2)', '北欧', '15天', '1000', '6000', '把账本送到阿姆斯特丹的商会。', NULL, '300', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '会计师的证明', '', '', '', '', '');
INSERT INTO quest VALUES (7, 7, '冒险', '极光之下', 1, '極光之下', 'オーロラの下で', 'Under the Aurora', 1, 1, 1, 1, 1, '发现', '伦敦', '天文学者', 4, '天文学(4)', '北欧', '90天', '1500', '9000', '在北方的夜空下观测极光。', NULL, '', '', '', '', '', '', '', '', '卑尔根', '', '', '', '', '是', '极光', '極光', 'オーロラ', 'Aurora', '气象与现象', '', '', '', '', '', '', '', '');
INSERT INTO quest VALUES (8, 8, '冒险', '星空的指引', 1, '星空的指引', '星空の導き', 'Guided by the Stars', 1, 1, 1, 1, 1, '调查', '里斯本', '航海学校教官', 2, '天文学(2)', '伊比利亚', '30天', '400', '2500', '记录大熊座的七颗星。', NULL, '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '');
INSERT INTO quest VALUES (9, 9, '冒险', '失落的古代遗产', 1, '失落的古代遺產', '失われた古代の遺産', 'The Lost Ancient Legacy', 1, 1, 1, 1, 1, '调查', '伊斯坦布尔', '神秘的老人', 6, '考古学(6) 语言学(3)', '奥斯曼', '120天', '5000', '20000', '追寻沉没之城留下的线索。', NULL, '', '', '', '', '', '', '', '贝伦塔', '', '', '第二章', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '');
INSERT INTO quest VALUES (10, 10, '战斗', '讨伐海盗', 1, '討伐海盜', '海賊討伐', 'Pirate Hunt', 1, 1, 1, 1, 1, '讨伐', '伊斯坦布尔', '海事公会职员', 4, '炮术(4)', '奥斯曼', '30天', '2000', '12000', '击退出没于爱琴海的海盗。', NULL, '', '1000', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '');
INSERT INTO quest VALUES (11, 11, '冒险', '探寻河口的白塔(旧)', 0, '探尋河口的白塔(舊)', '河口の白い塔を探せ(旧)', 'The White Tower by the River (old)', 1, 1, 1, 1, 1, '发现', '里斯本', '冒险家公会职员', 2, '地理学(2)', '', '', '', '', '已停止的旧委托。', NULL, '', '', '', '', '', '', '', '', '', '', '', '', '', '是', '极光', '極光', 'オーロラ', 'Aurora', '气象与现象', '', '', '考古学者的证明', '', '', '', '', '');
INSERT INTO quest VALUES (12, 12, '冒险', '黄金国的传说', 1, '黃金國的傳說', '黄金郷の伝説', 'Legend of El Dorado', 1, 1, 1, 1, 1, '发现', '塞维利亚', '老水手', 5, '考古学(5)', '伊比利亚', '90天', '3000', '15000', '寻找传说中的黄金之国。', NULL, '', '', '', '', '', '', '', '', '', '', '', '', '', '是', '黄金面具', '黃金面具', '黄金の仮面', '※', '美术品', '', '', '', '', '', '', '', '');

-- LegacyTheme
INSERT INTO LegacyTheme VALUES (1, '亚特兰蒂斯的遗产', '亞特蘭提斯的遺產', 'アトランティスの遺産', 'Legacy of Atlantis', '失落的古代遗产');
INSERT INTO LegacyTheme VALUES (2, '黄金国的遗产', '黃金國的遺產', '黄金郷の遺産', 'Legacy of El Dorado', '黄金国的传说');

-- LegacyPieces
INSERT INTO LegacyPieces VALUES (1, 1, '石板碎片', '石板碎片', '石板の欠片', 'Tablet Shard', 10, 5, 5, 5, 5, 5, 5, '沉船打捞', 0);
INSERT INTO LegacyPieces VALUES (2, 1, '青铜钥匙', '青銅鑰匙', '青銅の鍵', 'Bronze Key', 5, 10, 5, 5, 5, 5, 5, '地下城宝箱', 0);
INSERT INTO LegacyPieces VALUES (3, 1, '海神像', '海神像', '海神の像', 'Statue of the Sea God', 5, 5, 10, 5, 5, 5, 5, '任务报酬', 0);
INSERT INTO LegacyPieces VALUES (4, 1, '古代硬币', '古代硬幣', '古代の硬貨', 'Ancient Coin', 5, 5, 5, 10, 5, 5, 5, '交易所', 0);
INSERT INTO LegacyPieces VALUES (5, 1, '珊瑚王冠', '珊瑚王冠', '珊瑚の王冠', 'Coral Crown', 5, 5, 5, 5, 10, 5, 5, '地下城宝箱', 0);
INSERT INTO LegacyPieces VALUES (6, 1, '水晶眼', '水晶眼', '水晶の眼', 'Crystal Eye', 5, 5, 5, 5, 5, 10, 5, '任务报酬', 0);
INSERT INTO LegacyPieces VALUES (7, 1, '潮汐石', '潮汐石', '潮汐の石', 'Tide Stone', 5, 5, 5, 5, 5, 5, 10, '沉船打捞', 0);
INSERT INTO LegacyPieces VALUES (8, 1, '破损的卷轴', '破損的卷軸', '破れた巻物', 'Torn Scroll', 3, 3, 3, 3, 3, 3, 2, '酒馆', 0);
INSERT INTO LegacyPieces VALUES (9, 2, '黄金羽饰', '黃金羽飾', '黄金の羽飾り', 'Golden Feather', 8, 4, 4, 4, 4, 4, 4, '任务报酬', 0);
INSERT INTO LegacyPieces VALUES (10, 2, '太阳石', '太陽石', '太陽の石', 'Sun Stone', 4, 8, 4, 4, 4, 4, 4, '地下城宝箱', 0);
INSERT INTO LegacyPieces VALUES (11, 2, '翡翠小像', '翡翠小像', '翡翠の小像', 'Jade Figurine', 4, 4, 8, 8, 4, 4, 4, '交易所', 0);

-- LegacyDetail
INSERT INTO LegacyDetail VALUES (1, 1, '正中', '0512345', '', '长剑的锻造法', '极光', '北海', '沉没神殿', 30, '古代石板', '长剑强化', '长剑');
INSERT INTO LegacyDetail VALUES (2, 1, '正上', '0', '', '海神的祝福', '贝伦塔', '里斯本近海', '', 20, '海神的护符', '', '');
INSERT INTO LegacyDetail VALUES (3, 1, '右上', '0100001', '', '航海士的知识', '圣母大教堂', '威尼斯', '', 25, '', '航海士外套制作', '航海士外套');
INSERT INTO LegacyDetail VALUES (4, 1, '右下', '1200001', '', '古代航海术', '贝伦塔', '大西洋', '潮汐洞窟', 15, '古代海图', '', '');
INSERT INTO LegacyDetail VALUES (5, 1, '正下', '0', '', '珊瑚的秘密', '极光', '北海', '', 10, '珊瑚碎片', '', '');
INSERT INTO LegacyDetail VALUES (6, 1, '左下', '0', '', '水晶的光辉', '圣母大教堂', '地中海', '水晶洞', 35, '', '', '');
INSERT INTO LegacyDetail VALUES (7, 1, '左上', '0', '', '潮汐的记忆', '贝伦塔', '伊比利亚沿岸', '', 20, '潮汐石', '', '');
INSERT INTO LegacyDetail VALUES (8, 2, '正中', '0', '', '黄金的光芒', '黄金面具', '加勒比海', '', 30, '金块', '', '');
INSERT INTO LegacyDetail VALUES (9, 2, '正上', '0', '', '太阳的神殿', '黄金面具', '南美', '太阳神殿', 25, '', '', '');
INSERT INTO LegacyDetail VALUES (10, 2, '右上', '0500001', '', '翡翠护身符', '极光', '南美', '', 20, '', '护身符制作', '护身符');
INSERT INTO LegacyDetail VALUES (11, 2, '右下', '0', '', '羽饰的工艺', '贝伦塔', '加勒比海', '', 15, '羽毛', '', '');
INSERT INTO LegacyDetail VALUES (12, 2, '正下', '0', '', '失落之城', '黄金面具', '南美', '失落之城', 40, '', '', '');
INSERT INTO LegacyDetail VALUES (13, 2, '左下', '0', '', '黄金的河流', '贝伦塔', '南美', '', 10, '砂金', '', '');
INSERT INTO LegacyDetail VALUES (14, 2, '左上', '0', '', '王的宝座', '黄金面具', '南美', '黄金宫殿', 50, '王冠碎片', '', '');

-- Alchemy
INSERT INTO Alchemy VALUES (1, '攻击力强化', '50%', '0512345', '长剑', 3, '炼金术 5', '贤者之石', '0512346', '细剑', 10, '提高武器的攻击力。', '任务「炼金术士的秘方」');
INSERT INTO Alchemy VALUES (2, '防御力强化', '60%', '0300001', '圆盾', 2, '炼金术 3', '铁锭', '0300001', '圆盾', 5, '提高防具的防御力。', '无');
INSERT INTO Alchemy VALUES (3, '耐久度恢复', '80%', '0100001', '航海士外套', 1, '炼金术 1', '亚麻布', '0100001', '航海士外套', 2, '恢复装备的耐久度。', '无');
INSERT INTO Alchemy VALUES (4, '变异', '30%', '1200001', '铁矿石', 4, '炼金术 6', '水银', '1200002', '铜矿石', 15, '把矿石变成别的矿石。', '任务「变化的金属」');
INSERT INTO Alchemy VALUES (5, '复制', '20%', '0512349', '火绳枪', 6, '炼金术 8', '贤者之石', '0', '无', 30, '尝试复制装备，不产生新物品。', '索菲亚之书');

