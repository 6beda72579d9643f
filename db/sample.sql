-- Property database Sample.accdb: the user's plans, print setups and the graph work table.
-- Build: sqlite3 Sample.accdb < property_tables.sql && sqlite3 Sample.accdb < sample.sql
-- It starts with no plan; new plans come from the samples in SampleSys.accdb (新規作成, then 名前をつけて保存).
BEGIN;
-- print setups, one row per name (frm印刷); 給紙方法 and 用紙サイズ are RawKind values, margins in 1/100 inch,
-- 印刷の向き True = portrait
CREATE TABLE tblページ設定 (
  ページ設定名 VARCHAR(50) NOT NULL COLLATE NOCASE PRIMARY KEY,
  プリンタ名 VARCHAR(255),
  給紙方法 INT NOT NULL,
  用紙サイズ INT NOT NULL,
  印刷の向き BIT NOT NULL DEFAULT 0,
  余白左 INT NOT NULL,
  余白右 INT NOT NULL,
  余白上 INT NOT NULL,
  余白下 INT NOT NULL,
  ﾌﾟﾚﾋﾞｭｰ BIT NOT NULL DEFAULT 0,
  列自動調整 BIT NOT NULL DEFAULT 0,
  行自動調整 BIT NOT NULL DEFAULT 0,
  ｽﾏｰﾄﾌﾟﾘﾝﾄ BIT NOT NULL DEFAULT 0
);
-- yearly figures of the loaded plan for the graph (frmグラフ empties and refills it)
CREATE TABLE tblグラフデータ (
  ID INT NOT NULL PRIMARY KEY,
  年度 VARCHAR(50),
  投資合計 DOUBLE,
  債務残合計 DOUBLE,
  当期キャッシュ累計 DOUBLE,
  予備1 INT,
  予備2 INT
);
-- the setup frm印刷 falls back to for a name it does not find: automatic feed, A4, landscape, 0.5 inch margins
INSERT INTO tblページ設定 (ページ設定名, プリンタ名, 給紙方法, 用紙サイズ, 印刷の向き, 余白左, 余白右, 余白上, 余白下, ﾌﾟﾚﾋﾞｭｰ, 列自動調整, 行自動調整, ｽﾏｰﾄﾌﾟﾘﾝﾄ)
  VALUES ('参考設定', '', 7, 9, 0, 50, 50, 50, 50, 1, 1, 0, 1);
COMMIT;
