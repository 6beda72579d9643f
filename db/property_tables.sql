-- Property tables of zenvatro: one plan is a tbl物件基本情報 row (物件番号) and its rows in the other tables.
-- The same tables are in both databases: SampleSys.accdb holds the sample plans (計画番号 0) that 新規作成 copies,
-- Sample.accdb the user's plans. Run this script first, then sample_sys.sql or sample.sql:
--   sqlite3 SampleSys.accdb < property_tables.sql && sqlite3 SampleSys.accdb < sample_sys.sql
--   sqlite3 Sample.accdb < property_tables.sql && sqlite3 Sample.accdb < sample.sql
-- Declared types give the .NET types of Access: INT=Long (Int32), SMALLINT=Integer (Int16), DOUBLE=Double
-- (never REAL, which reads as Single), BIT=Yes/No (Boolean, NOT NULL DEFAULT 0 as in Access), VARCHAR(n)=Text(n),
-- DATETIME=Date/Time. Every table has a primary key, as the program's command builders need one.
-- Units: amounts in thousands of yen; rates, 上昇率 and 稼働率 in percent; years counted from 0 (the construction year).
BEGIN;
CREATE TABLE tbl物件基本情報 (
  物件番号 INT NOT NULL,
  物件名 VARCHAR(50) COLLATE NOCASE,
  計画番号 INT,
  物件区分CD INT,
  計画名称 VARCHAR(50),
  建築住所1 VARCHAR(50),
  建築住所2 VARCHAR(50),
  建築主体 VARCHAR(50),
  施主区分 BIT NOT NULL DEFAULT 0,
  計算年 SMALLINT,
  不定期収支設定年 SMALLINT,
  建築構造 VARCHAR(50),
  用途地域 VARCHAR(50),
  防火区分 VARCHAR(50),
  地区1 VARCHAR(50),
  地区2 VARCHAR(50),
  地区3 VARCHAR(50),
  地区4 VARCHAR(50),
  地区5 VARCHAR(50),
  敷地面積 DOUBLE,
  建蔽率 DOUBLE,
  容積率 DOUBLE,
  建築面積 DOUBLE,
  延床面積 DOUBLE,
  建築工事費単価 INT,
  地上階数 SMALLINT,
  地下階数 SMALLINT,
  駐車台数 INT,
  専有面積 DOUBLE,
  帳票表題 VARCHAR(50),
  帳票フォント VARCHAR(50),
  帳票フォントサイズ SMALLINT,
  帳票太 BIT NOT NULL DEFAULT 0,
  帳票斜 BIT NOT NULL DEFAULT 0,
  グラフ表題 VARCHAR(50),
  グラフフォント VARCHAR(50),
  グラフフォントサイズ SMALLINT,
  グラフ太 BIT NOT NULL DEFAULT 0,
  グラフ斜 BIT NOT NULL DEFAULT 0,
  消費税計算 BIT NOT NULL DEFAULT 0,
  消費税税込入力 BIT NOT NULL DEFAULT 0,
  消費税区分 VARCHAR(10),
  事業税計算 BIT NOT NULL DEFAULT 0,
  当期利益累計 BIT NOT NULL DEFAULT 0,
  留保金累計 BIT NOT NULL DEFAULT 0,
  不定期営業収入個別表示 BIT NOT NULL DEFAULT 0,
  不定期営業支出個別表示 BIT NOT NULL DEFAULT 0,
  不定期営業外収入個別表示 BIT NOT NULL DEFAULT 0,
  不定期営業外支出個別表示 BIT NOT NULL DEFAULT 0,
  その他課税所得個別表示 BIT NOT NULL DEFAULT 0,
  手元資金個別表示 BIT NOT NULL DEFAULT 0,
  敷金個別表示 BIT NOT NULL DEFAULT 0,
  長期借入金個別表示 BIT NOT NULL DEFAULT 0,
  不定期営業収入名称 VARCHAR(255),
  不定期営業支出名称 VARCHAR(255),
  不定期営業外収入名称 VARCHAR(255),
  不定期営業外支出名称 VARCHAR(255),
  その他課税所得名称 VARCHAR(255),
  手元資金名称 VARCHAR(255),
  敷金名称 VARCHAR(255),
  長期借入金名称 VARCHAR(255),
  敷金営業収入稼働率連動 BIT NOT NULL DEFAULT 0,
  稼働率表示 BIT NOT NULL DEFAULT 0,
  事業収支計算保存 BIT NOT NULL DEFAULT 0,
  短期預金利息 DOUBLE,
  短期借入利息 DOUBLE,
  消費税率 DOUBLE,
  みなし仕入率 DOUBLE,
  法人税率 DOUBLE,
  法人住民税率 DOUBLE,
  還付消費税等 DOUBLE,
  土地取得費項目名 VARCHAR(20),
  建築工事費等項目名 VARCHAR(20),
  開業費等項目名 VARCHAR(20),
  その他項目名 VARCHAR(20),
  稼働率ファイル名 VARCHAR(50),
  作成日 DATETIME,
  修正日 DATETIME,
  PRIMARY KEY (物件番号)
);
CREATE TABLE tbl計画概要 (
  物件番号 INT NOT NULL,
  行番号 INT NOT NULL,
  項目名 VARCHAR(255),
  値 DOUBLE,
  単位 VARCHAR(255),
  メモ1 VARCHAR(255),
  メモ2 VARCHAR(255),
  印刷 BIT NOT NULL DEFAULT 0,
  PRIMARY KEY (物件番号, 行番号)
);
CREATE TABLE tbl事業費 (
  物件番号 INT NOT NULL,
  テーブル番号 INT NOT NULL,
  行番号 INT NOT NULL,
  項目名 VARCHAR(50),
  区分番号 SMALLINT,
  金額 DOUBLE,
  PRIMARY KEY (物件番号, テーブル番号, 行番号)
);
CREATE TABLE tbl自己資金 (
  物件番号 INT NOT NULL,
  行番号 SMALLINT NOT NULL,
  名称 VARCHAR(255),
  処理区分 SMALLINT,
  金額 INT,
  導入年 SMALLINT,
  PRIMARY KEY (物件番号, 行番号)
);
-- 工事年稼働率 is Single in the typed DataSet; DOUBLE keeps the command builder's WHERE exact
CREATE TABLE tbl敷金保証金 (
  物件番号 INT NOT NULL,
  行番号 SMALLINT NOT NULL,
  名称 VARCHAR(50),
  処理区分 SMALLINT,
  連動行 SMALLINT,
  金額 INT,
  導入年 SMALLINT,
  工事年稼働率 DOUBLE,
  PRIMARY KEY (物件番号, 行番号)
);
CREATE TABLE tbl建設協力金 (
  物件番号 INT NOT NULL,
  行番号 SMALLINT NOT NULL,
  名称 VARCHAR(50),
  処理区分 SMALLINT,
  金額 INT,
  導入年 SMALLINT,
  返却金額 INT,
  返却据置期間 SMALLINT,
  返却期間 SMALLINT,
  賃料連動行 SMALLINT,
  賃料相殺総額 INT,
  年間相殺金額 INT,
  相殺開示時期 SMALLINT,
  PRIMARY KEY (物件番号, 行番号)
);
CREATE TABLE tbl長期借入金 (
  物件番号 INT NOT NULL,
  行番号 SMALLINT NOT NULL,
  名称 VARCHAR(50),
  処理区分 SMALLINT,
  金額 INT,
  利子 DOUBLE,
  導入年 SMALLINT,
  元金据置期間 SMALLINT,
  利子据置期間 SMALLINT,
  返済期間 SMALLINT,
  返済方法 SMALLINT,
  変更年1 SMALLINT,
  変更金利1 DOUBLE,
  変更年2 SMALLINT,
  変更金利2 DOUBLE,
  変更年3 SMALLINT,
  変更金利3 DOUBLE,
  変更年4 SMALLINT,
  変更金利4 DOUBLE,
  変更年5 SMALLINT,
  変更金利5 DOUBLE,
  PRIMARY KEY (物件番号, 行番号)
);
CREATE TABLE tbl営業収入 (
  物件番号 INT NOT NULL,
  行番号 SMALLINT NOT NULL,
  名称 VARCHAR(50),
  処理区分 SMALLINT,
  消費税処理区分 SMALLINT,
  金額 INT,
  開始年 SMALLINT,
  更新年 SMALLINT,
  上昇率 DOUBLE,
  "1年度稼働率" DOUBLE,
  "2年度稼働率" DOUBLE,
  "3年度稼働率" DOUBLE,
  変更年1 INT,
  稼働率1 DOUBLE,
  変更年2 INT,
  稼働率2 DOUBLE,
  変更年3 INT,
  稼働率3 DOUBLE,
  PRIMARY KEY (物件番号, 行番号)
);
CREATE TABLE tbl営業支出 (
  物件番号 INT NOT NULL,
  行番号 INT NOT NULL,
  名称 VARCHAR(50),
  処理区分 SMALLINT,
  消費税処理区分 SMALLINT,
  金額 INT,
  開始年 SMALLINT,
  更新年 SMALLINT,
  上昇率 DOUBLE,
  "1年度稼働率" DOUBLE,
  "2年度稼働率" DOUBLE,
  "3年度稼働率" DOUBLE,
  変更年1 INT,
  稼働率1 DOUBLE,
  変更年2 INT,
  稼働率2 DOUBLE,
  変更年3 INT,
  稼働率3 DOUBLE,
  PRIMARY KEY (物件番号, 行番号)
);
CREATE TABLE tbl不定期収支 (
  物件番号 INT NOT NULL,
  行番号 SMALLINT NOT NULL,
  名称 VARCHAR(50),
  不定期収支区分 SMALLINT,
  処理区分 SMALLINT,
  消費税処理区分 SMALLINT,
  PRIMARY KEY (物件番号, 行番号)
);
CREATE TABLE tbl不定期収支_詳細 (
  物件番号 INT NOT NULL,
  行番号 SMALLINT NOT NULL,
  年 SMALLINT NOT NULL,
  金額 INT,
  PRIMARY KEY (物件番号, 行番号, 年)
);
CREATE TABLE tbl税金 (
  物件番号 INT NOT NULL,
  行番号 SMALLINT NOT NULL,
  名称 VARCHAR(50),
  処理区分 SMALLINT,
  金額 DOUBLE,
  開始年 INT,
  更新年 INT,
  上昇率 DOUBLE,
  "1年度稼働率" DOUBLE,
  "2年度稼働率" DOUBLE,
  "3年度稼働率" DOUBLE,
  変更年1 INT,
  稼働率1 DOUBLE,
  変更年2 INT,
  稼働率2 DOUBLE,
  変更年3 INT,
  稼働率3 DOUBLE,
  PRIMARY KEY (物件番号, 行番号)
);
CREATE TABLE tbl減価償却 (
  物件番号 INT NOT NULL,
  行番号 SMALLINT NOT NULL,
  名称 VARCHAR(50),
  処理区分 SMALLINT,
  金額 INT,
  導入年 SMALLINT,
  償却年数 SMALLINT,
  残存価格 DOUBLE,
  償却方法 SMALLINT,
  割増償却期間 SMALLINT,
  割増償却率 DOUBLE,
  PRIMARY KEY (物件番号, 行番号)
);
CREATE INDEX ix_物件基本情報_名前 ON tbl物件基本情報 (物件名, 計画番号);
-- The program deletes only a plan's tbl物件基本情報 row (cls物件データ.データ保存, frm物件管理) and relies on the
-- database to delete its rows in the other tables, as Access's cascading relations did. A foreign key with
-- ON DELETE CASCADE would need PRAGMA foreign_keys on every connection, so this trigger does it instead.
CREATE TRIGGER trg_物件基本情報_削除 AFTER DELETE ON tbl物件基本情報 BEGIN
  DELETE FROM tbl計画概要 WHERE 物件番号 = OLD.物件番号;
  DELETE FROM tbl事業費 WHERE 物件番号 = OLD.物件番号;
  DELETE FROM tbl自己資金 WHERE 物件番号 = OLD.物件番号;
  DELETE FROM tbl敷金保証金 WHERE 物件番号 = OLD.物件番号;
  DELETE FROM tbl建設協力金 WHERE 物件番号 = OLD.物件番号;
  DELETE FROM tbl長期借入金 WHERE 物件番号 = OLD.物件番号;
  DELETE FROM tbl営業収入 WHERE 物件番号 = OLD.物件番号;
  DELETE FROM tbl営業支出 WHERE 物件番号 = OLD.物件番号;
  DELETE FROM tbl不定期収支 WHERE 物件番号 = OLD.物件番号;
  DELETE FROM tbl不定期収支_詳細 WHERE 物件番号 = OLD.物件番号;
  DELETE FROM tbl税金 WHERE 物件番号 = OLD.物件番号;
  DELETE FROM tbl減価償却 WHERE 物件番号 = OLD.物件番号;
END;

COMMIT;
