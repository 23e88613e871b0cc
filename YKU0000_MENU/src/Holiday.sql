-- Holiday.mdb: the empty database the program writes on first start (My.Resources.Holiday).
-- The build runs this file through sqlite3; the Jet stand-in in stubs/ opens the result.
-- Types: INT comes back as Int32 (Access Long), DOUBLE as Double, TEXT as String.
-- Dates are yyyyMMdd and times HHmmss numbers; 0 means none. Numbers default to 0 (as in Access),
-- text to empty.

-- Companies. 会社CD=0 is no company: its 登録日 marks the start of the trial.
CREATE TABLE M_01_会社 (
    会社CD                      INT    NOT NULL PRIMARY KEY,
    会社名称                    TEXT   DEFAULT '',
    会社名カナ                  TEXT   DEFAULT '',
    郵便番号                    TEXT   DEFAULT '',
    住所                        TEXT   DEFAULT '',
    代表者名                    TEXT   DEFAULT '',
    TEL                         TEXT   DEFAULT '',
    法人番号                    TEXT   DEFAULT '',
    支払者区分CD                INT    DEFAULT 0,   -- cls_YKU会社.EN_支払者区分CD
    支払者CD                    INT    DEFAULT 0,
    有給取得条件CD              INT    DEFAULT 0,   -- EN_有給取得方法: 1 本年から, 2 繰越から
    有給付与条件CD              INT    DEFAULT 0,   -- EN_付与タイミング: 1 入社日基準, 2 初年度基準, 3 翌年度基準
    有給一斉付与日              INT    DEFAULT 0,   -- MMdd of the common grant date
    有給付与方法_1日            INT    DEFAULT 0,
    有給付与方法_半日           INT    DEFAULT 0,
    有給付与方法_時間           INT    DEFAULT 0,
    所定労働時間                INT    DEFAULT 0,
    所定労働分                  INT    DEFAULT 0,
    PASS管理FLG                 INT    DEFAULT 0,
    PASS                        TEXT   DEFAULT '',
    自動BKUP区分CD              INT    DEFAULT 0,
    BKUP_Folder1                TEXT   DEFAULT '',
    BKUP_Folder2                TEXT   DEFAULT '',
    BKUP_Folder3                TEXT   DEFAULT '',
    従業員有給取得状況一覧_備考 TEXT   DEFAULT '',
    削除済FLG                   INT    DEFAULT 0,
    登録日                      INT    DEFAULT 0,
    更新日                      INT    DEFAULT 0,
    更新時間                    INT    DEFAULT 0
);

-- Settings items (frmYKU0911).
CREATE TABLE M_02_ITEM (
    ITEM区分   TEXT NOT NULL,
    見出区分   INT  NOT NULL DEFAULT 0,
    SUB区分    INT  NOT NULL DEFAULT 0,
    ITEMCD     INT  NOT NULL,
    名称       TEXT DEFAULT '',
    略称       TEXT DEFAULT '',
    カナ名称   TEXT DEFAULT '',
    処理区分1  INT  DEFAULT 0,
    処理区分2  INT  DEFAULT 0,
    処理区分3  INT  DEFAULT 0,
    処理区分4  INT  DEFAULT 0,
    処理区分5  INT  DEFAULT 0,
    処理区分6  INT  DEFAULT 0,
    処理区分7  INT  DEFAULT 0,
    処理区分8  INT  DEFAULT 0,
    表示順     INT  DEFAULT 0,
    処理名1    TEXT DEFAULT '',
    処理名2    TEXT DEFAULT '',
    処理名3    TEXT DEFAULT '',
    処理名4    TEXT DEFAULT '',
    処理名5    TEXT DEFAULT '',
    処理名6    TEXT DEFAULT '',
    処理名7    TEXT DEFAULT '',
    処理名8    TEXT DEFAULT '',
    表示区分   INT  DEFAULT 0,
    ITEM_COLOR INT  DEFAULT 0,
    割引率     DOUBLE DEFAULT 0,
    有効FLG    INT  DEFAULT 0,
    削除済FLG  INT  DEFAULT 0,
    登録日     INT  DEFAULT 0,
    更新日     INT  DEFAULT 0,
    更新時間   INT  DEFAULT 0,
    PRIMARY KEY (ITEM区分, 見出区分, SUB区分, ITEMCD)
);

-- Departments.
CREATE TABLE M_03_部署 (
    会社CD    INT  NOT NULL,
    部署CD    INT  NOT NULL,
    部署名    TEXT DEFAULT '',
    有効FLG   INT  DEFAULT 0,
    削除済FLG INT  DEFAULT 0,
    登録日    INT  DEFAULT 0,
    更新日    INT  DEFAULT 0,
    更新時間  INT  DEFAULT 0,
    PRIMARY KEY (会社CD, 部署CD)
);

-- Employees (frmYKU9100, read by cls_従業員).
CREATE TABLE M_09_社員 (
    会社CD           INT  NOT NULL,
    社員No           INT  NOT NULL,
    氏名             TEXT DEFAULT '',
    カナ氏名         TEXT DEFAULT '',
    性別             INT  DEFAULT 0,   -- cls_YKU.EN_性別
    生年月日         INT  DEFAULT 0,
    部署CD           INT  DEFAULT 0,
    役職             TEXT DEFAULT '',
    勤務形態CD       INT  DEFAULT 0,   -- cls_YKU.EN_勤務形態CD
    入社日付         INT  DEFAULT 0,
    退職日付         INT  DEFAULT 0,
    週所定労働日数   INT  DEFAULT 0,
    日所定労働時間   INT  DEFAULT 0,
    日所定労働分     INT  DEFAULT 0,
    初回付与日       INT  DEFAULT 0,
    初回時前回付与日 INT  DEFAULT 0,
    最新付与日       INT  DEFAULT 0,
    次回付与日       INT  DEFAULT 0,
    有効FLG          INT  DEFAULT 0,
    削除済FLG        INT  DEFAULT 0,
    登録日           INT  DEFAULT 0,
    更新日           INT  DEFAULT 0,
    更新時間         INT  DEFAULT 0,
    PRIMARY KEY (会社CD, 社員No)
);

-- Leave rows. DATA区分 (cls_YKU.EN_有給DATA区分CD): 1 初期, 2 付与, 3 有給利用, 4 調整.
-- 有給種別CD (cls_YKU.EN_有給種別CD): 24 1日, 12 半日, 1..7 hours, 99 初期.
CREATE TABLE D_10_有給情報 (
    会社CD       INT    NOT NULL,
    日付         INT    NOT NULL,
    DATA区分     INT    NOT NULL,
    社員No       INT    NOT NULL,
    連番         INT    NOT NULL DEFAULT 0,
    氏名         TEXT   DEFAULT '',
    有給種別CD   INT    DEFAULT 0,
    使用日数     DOUBLE DEFAULT 0,
    使用時間数   DOUBLE DEFAULT 0,
    繰越使用日数 DOUBLE DEFAULT 0,
    繰越使用時間 DOUBLE DEFAULT 0,
    繰越残日数   DOUBLE DEFAULT 0,
    繰越残時間   DOUBLE DEFAULT 0,
    本年使用日数 DOUBLE DEFAULT 0,
    本年使用時間 DOUBLE DEFAULT 0,
    本年残日数   DOUBLE DEFAULT 0,
    本年残時間   DOUBLE DEFAULT 0,
    有給取消FLG  INT    DEFAULT 0,
    削除済FLG    INT    DEFAULT 0,
    登録日       INT    DEFAULT 0,
    更新日       INT    DEFAULT 0,
    更新時間     INT    DEFAULT 0
);
CREATE INDEX D_10_社員日付 ON D_10_有給情報 (会社CD, 社員No, 日付);

-- Work settings. The menu asks for an upgrade while MAX(作業ID) < 5; 作業ID=62 文字情報10 holds a
-- password (cls_YKU.Save_MNPW). A row with 作業区分=43 turns on the S_99_LOG log (cls_Log.Is_S99).
CREATE TABLE S_03_作業管理 (
    作業ID     INT  NOT NULL PRIMARY KEY,
    作業区分   INT  DEFAULT 0,
    文字情報10 TEXT DEFAULT ''
);
WITH RECURSIVE n(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM n WHERE i < 62)
INSERT INTO S_03_作業管理 (作業ID) SELECT i FROM n;

-- System values by SYSID (cls_YKU.EN_SYSDATA).
CREATE TABLE S_98_SYSTEMDATA (
    SYSID       INT  NOT NULL PRIMARY KEY,
    STRING_DATA TEXT DEFAULT ''
);

-- Operation log (cls_Log.LogWrite).
CREATE TABLE S_99_LOG (
    会社CD      INT  NOT NULL,
    LOG登録日   INT  NOT NULL,
    LOG登録時間 INT  NOT NULL,
    LOG登録者ID INT  NOT NULL,
    処理ID      INT  DEFAULT 0,
    社員No      INT  DEFAULT 0,
    氏名        TEXT DEFAULT '',
    MdlName     TEXT DEFAULT '',
    SQLName     TEXT DEFAULT '',
    作業情報    TEXT DEFAULT '',
    PRIMARY KEY (会社CD, LOG登録日, LOG登録時間, LOG登録者ID)
);
