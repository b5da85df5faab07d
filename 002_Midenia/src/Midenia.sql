-- Midenia's database: tables, the fixed reference rows and the options row.
-- Run once on a new, empty SQLite file through the OleDb stand-in (stubs/OleDb).
-- Type names matter to Mono.Data.Sqlite: INTEGER (handed out as Int32 by the stand-in), BOOLEAN, DATETIME,
-- DOUBLE, CURRENCY (Decimal), TEXT, BLOB. Keys are plain INTEGER PRIMARY KEY (no AUTOINCREMENT), so ids the
-- program assigns itself are kept. Yes/No columns turn Null into 0, as Jet's never hold Null.

BEGIN;

CREATE TABLE T090_オプション (
    ID                          INTEGER PRIMARY KEY,
    背景色                      INTEGER,
    背景画像                    TEXT,
    画像配置                    INTEGER,
    管理者パスワード            TEXT
);

CREATE TABLE T098_印刷設定 (
    FormName                    TEXT NOT NULL PRIMARY KEY,
    Op1                         TEXT,
    Op2                         TEXT,
    Op3                         TEXT,
    Op4                         TEXT,
    Op5                         TEXT,
    Op6                         TEXT,
    Op7                         TEXT
);

CREATE TABLE T099_ページ設定 (
    ReportName                  TEXT NOT NULL PRIMARY KEY,
    MarginsTop                  DOUBLE,
    MarginsBottom               DOUBLE,
    MarginsLeft                 DOUBLE,
    MarginsRight                DOUBLE,
    PrinterName                 TEXT,
    DevMode                     BLOB
);

CREATE TABLE T100_宝物台帳 (
    宝物台帳ID                  INTEGER PRIMARY KEY,
    整理番号                    TEXT,
    作品分類1ID                 INTEGER,
    作品分類2ID                 INTEGER,
    作品名                      TEXT,
    作品名かな                  TEXT,
    作品名英語                  TEXT,
    作者名                      TEXT,
    作者役割                    TEXT,
    文化財指定ID                INTEGER,
    文化財指定行政都道府県ID    INTEGER,
    文化財指定行政              TEXT,
    文化財指定番号              TEXT,
    文化財指定西暦年            INTEGER,
    文化財指定和暦年            TEXT,
    文化財指定月                INTEGER,
    文化財指定日                INTEGER,
    所蔵者名                    TEXT,
    委託先名                    TEXT,
    貸出用写真ネガフィルムYN    BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    貸出用写真スライドYN        BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    貸出用写真電子データYN      BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    製作国時代1ID               INTEGER,
    製作国時代2ID               INTEGER,
    製作西暦年                  INTEGER,
    製作和暦年                  TEXT,
    製作月                      INTEGER,
    製作年代                    TEXT,
    材質技法                    TEXT,
    サイズ                      TEXT,
    員数                        TEXT,
    付属物                      TEXT,
    讃銘遺文                    TEXT,
    解説和文                    TEXT,
    解説英文                    TEXT,
    展示キャプション和文        TEXT,
    展示キャプション英文        TEXT,
    宝物備考                    TEXT,
    作品画像                    TEXT,
    更新日時                    DATETIME
);

CREATE TABLE T110_添付ファイル (
    添付ファイルID              INTEGER PRIMARY KEY,
    宝物台帳ID                  INTEGER NOT NULL,
    番号                        INTEGER,
    ファイル名                  TEXT,
    コメント                    TEXT,
    FileSize                    INTEGER,
    Wide                        INTEGER,
    Height                      INTEGER,
    DPI                         INTEGER
);

CREATE TABLE T200_作者台帳 (
    作者台帳ID                  INTEGER PRIMARY KEY,
    作者名                      TEXT,
    作者名かな                  TEXT,
    作者名英語                  TEXT,
    生西暦年                    TEXT,
    生和暦年                    TEXT,
    没西暦年                    TEXT,
    没和暦年                    TEXT,
    解説和文                    TEXT,
    解説英文                    TEXT,
    展示キャプション和文        TEXT,
    展示キャプション英文        TEXT,
    更新日時                    DATETIME
);

CREATE TABLE T300_貸出台帳 (
    貸出台帳ID                  INTEGER PRIMARY KEY,
    貸出件名                    TEXT,
    貸出日                      DATETIME,
    返却日                      DATETIME,
    返却確認YN                  BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    貸出点数                    INTEGER,
    貸出金額                    CURRENCY,
    運搬業者名                  TEXT,
    貸出備考                    TEXT,
    更新日時                    DATETIME
);

CREATE TABLE T310_貸出明細 (
    貸出明細ID                  INTEGER PRIMARY KEY,
    貸出台帳ID                  INTEGER NOT NULL,
    番号                        INTEGER,
    宝物台帳ID                  INTEGER,
    作品名                      TEXT,
    貸出作品YN                  BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    貸出ネガフィルムYN          BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    貸出スライドYN              BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    貸出電子データYN            BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0
);

CREATE TABLE T801_都道府県マスタ (
    都道府県ID                  INTEGER PRIMARY KEY,
    都道府県名                  TEXT,
    表示順                      INTEGER
);

CREATE TABLE T802_文化財指定マスタ (
    文化財指定ID                INTEGER PRIMARY KEY,
    文化財指定名                TEXT,
    表示順                      INTEGER
);

-- One table, two levels: a level-1 row has 作品分類1 only; a level-2 row has its parent's 作品分類1 and its own 作品分類2.
CREATE TABLE T803_作品分類マスタ (
    作品分類ID                  INTEGER PRIMARY KEY,
    作品分類1                   TEXT,
    作品分類2                   TEXT,
    表示順                      INTEGER
);

-- Column order is read by position: (0) id, (1) name, (2) 表示順.
CREATE TABLE T804_作者役割マスタ (
    作者役割ID                  INTEGER PRIMARY KEY,
    作者役割名                  TEXT,
    表示順                      INTEGER
);

-- One table, two levels: a country row has 国名 only; an era row has its country's 国名 and its own 時代名.
CREATE TABLE T805_国時代マスタ (
    国時代ID                    INTEGER PRIMARY KEY,
    国名                        TEXT,
    時代名                      TEXT,
    表示順                      INTEGER
);

-- Column order is read by position: (0) id, (1) name, (2) 既定YN, (3) 表示順.
CREATE TABLE T811_所蔵者マスタ (
    所蔵者ID                    INTEGER PRIMARY KEY,
    所蔵者名                    TEXT,
    既定YN                      BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    表示順                      INTEGER
);

CREATE TABLE T812_委託先マスタ (
    委託先ID                    INTEGER PRIMARY KEY,
    委託先名                    TEXT,
    既定YN                      BOOLEAN NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    表示順                      INTEGER
);

-- Options: white background (Win32 colour 0xFFFFFF), no picture, layout 3 (tile), no administrator password.
INSERT INTO T090_オプション (ID, 背景色, 背景画像, 画像配置, 管理者パスワード) VALUES (1, 16777215, '', 3, '');

INSERT INTO T801_都道府県マスタ (都道府県ID, 都道府県名, 表示順) VALUES
    (1, '北海道', 1), (2, '青森県', 2), (3, '岩手県', 3), (4, '宮城県', 4), (5, '秋田県', 5),
    (6, '山形県', 6), (7, '福島県', 7), (8, '茨城県', 8), (9, '栃木県', 9), (10, '群馬県', 10),
    (11, '埼玉県', 11), (12, '千葉県', 12), (13, '東京都', 13), (14, '神奈川県', 14), (15, '新潟県', 15),
    (16, '富山県', 16), (17, '石川県', 17), (18, '福井県', 18), (19, '山梨県', 19), (20, '長野県', 20),
    (21, '岐阜県', 21), (22, '静岡県', 22), (23, '愛知県', 23), (24, '三重県', 24), (25, '滋賀県', 25),
    (26, '京都府', 26), (27, '大阪府', 27), (28, '兵庫県', 28), (29, '奈良県', 29), (30, '和歌山県', 30),
    (31, '鳥取県', 31), (32, '島根県', 32), (33, '岡山県', 33), (34, '広島県', 34), (35, '山口県', 35),
    (36, '徳島県', 36), (37, '香川県', 37), (38, '愛媛県', 38), (39, '高知県', 39), (40, '福岡県', 40),
    (41, '佐賀県', 41), (42, '長崎県', 42), (43, '熊本県', 43), (44, '大分県', 44), (45, '宮崎県', 45),
    (46, '鹿児島県', 46), (47, '沖縄県', 47);

INSERT INTO T802_文化財指定マスタ (文化財指定ID, 文化財指定名, 表示順) VALUES
    (1, '国宝', 1),
    (2, '重要文化財', 2),
    (3, '重要美術品', 3),
    (4, '登録有形文化財', 4),
    (5, '都道府県指定文化財', 5),
    (6, '市町村指定文化財', 6);

INSERT INTO T803_作品分類マスタ (作品分類ID, 作品分類1, 作品分類2, 表示順) VALUES
    (1, '絵画', NULL, 1),
    (2, '彫刻', NULL, 2),
    (3, '工芸品', NULL, 3),
    (4, '書跡・典籍', NULL, 4),
    (5, '古文書', NULL, 5),
    (6, '考古資料', NULL, 6),
    (7, '歴史資料', NULL, 7),
    (101, '絵画', '仏画', 101),
    (102, '絵画', '肖像画', 102),
    (103, '絵画', '絵巻', 103),
    (104, '絵画', '水墨画', 104),
    (105, '絵画', '障屏画', 105),
    (201, '彫刻', '仏像', 201),
    (202, '彫刻', '神像', 202),
    (203, '彫刻', '肖像彫刻', 203),
    (301, '工芸品', '金工', 301),
    (302, '工芸品', '漆工', 302),
    (303, '工芸品', '陶磁', 303),
    (304, '工芸品', '染織', 304),
    (305, '工芸品', '刀剣', 305),
    (401, '書跡・典籍', '経典', 401),
    (402, '書跡・典籍', '墨跡', 402),
    (403, '書跡・典籍', '典籍', 403);

INSERT INTO T805_国時代マスタ (国時代ID, 国名, 時代名, 表示順) VALUES
    (1, '日本', NULL, 1),
    (2, '中国', NULL, 2),
    (3, '朝鮮', NULL, 3),
    (101, '日本', '縄文', 101),
    (102, '日本', '弥生', 102),
    (103, '日本', '古墳', 103),
    (104, '日本', '飛鳥', 104),
    (105, '日本', '奈良', 105),
    (106, '日本', '平安', 106),
    (107, '日本', '鎌倉', 107),
    (108, '日本', '南北朝', 108),
    (109, '日本', '室町', 109),
    (110, '日本', '桃山', 110),
    (111, '日本', '江戸', 111),
    (112, '日本', '明治', 112),
    (113, '日本', '大正', 113),
    (114, '日本', '昭和', 114),
    (115, '日本', '平成', 115),
    (116, '日本', '令和', 116),
    (201, '中国', '漢', 201),
    (202, '中国', '唐', 202),
    (203, '中国', '宋', 203),
    (204, '中国', '元', 204),
    (205, '中国', '明', 205),
    (206, '中国', '清', 206),
    (301, '朝鮮', '高麗', 301),
    (302, '朝鮮', '朝鮮', 302);

COMMIT;
