-- MT2181 月間売上ｶﾚﾝﾀﾞｰ表 のデータベース（PostgreSQL。本来の Oracle の代わり）
-- 売上集計表（日別・店舗・分類・部門・メーカー・商品ごと）
CREATE TABLE URTZM (
    GDATE   INTEGER     NOT NULL,               -- 日付 yyyymmdd
    TENPO   INTEGER     NOT NULL,               -- 店舗
    DBNRI   INTEGER     NOT NULL DEFAULT 0,     -- 大分類
    BUNRI   INTEGER     NOT NULL DEFAULT 0,     -- 分類
    BUMON   INTEGER     NOT NULL DEFAULT 0,     -- 部門
    MAKER   BIGINT      NOT NULL DEFAULT 0,     -- メーカー
    SYOHN   BIGINT      NOT NULL DEFAULT 0,     -- 商品
    KOSU    NUMERIC(13) NOT NULL DEFAULT 0,     -- 売上数量
    URKEI   NUMERIC(13) NOT NULL DEFAULT 0,     -- 売上金額
    SORI    NUMERIC(13) NOT NULL DEFAULT 0,     -- 粗利
    KSUU    NUMERIC(13) NOT NULL DEFAULT 0      -- 客数
);
CREATE INDEX urtzm_idx_1 ON URTZM (TENPO, GDATE);
CREATE INDEX urtzm_idx_2 ON URTZM (GDATE, TENPO);

-- システム（期首月・締日 99:月末）
CREATE TABLE SYSTM (
    KAISYA  INTEGER PRIMARY KEY,
    HAJIME  INTEGER NOT NULL,
    SIME    INTEGER NOT NULL
);
INSERT INTO SYSTM VALUES (1, 4, 20);

CREATE TABLE TENPO (TENPO INTEGER PRIMARY KEY, TENPONM VARCHAR(40) NOT NULL);
CREATE TABLE BUMON (BUMON INTEGER PRIMARY KEY, BUMONNM VARCHAR(40) NOT NULL);
CREATE TABLE MAKER (MAKER BIGINT  PRIMARY KEY, MAKERNM VARCHAR(40) NOT NULL);
CREATE TABLE TANTO (TANTO INTEGER PRIMARY KEY, TANTONM VARCHAR(40) NOT NULL);
CREATE TABLE SYOHN (
    KAISYA  INTEGER NOT NULL,
    TENPO   INTEGER NOT NULL,
    SYOHN   BIGINT  NOT NULL,
    SYOHNNM VARCHAR(40) NOT NULL,
    PRIMARY KEY (KAISYA, TENPO, SYOHN)
);
-- 営業（店舗・日付ごとの天気）
CREATE TABLE EIGYO (
    KAISYA  INTEGER NOT NULL,
    TENPO   INTEGER NOT NULL,
    YMD     INTEGER NOT NULL,
    TENKINM VARCHAR(20) NOT NULL,
    PRIMARY KEY (KAISYA, TENPO, YMD)
);

-- メッセージ
CREATE TABLE MSGMF (MSGNO INTEGER PRIMARY KEY, MSG VARCHAR(200) NOT NULL);
INSERT INTO MSGMF VALUES
    (15, '該当するデータがありません。条件を確認してください。'),
    (17, '入力エラーがあります。確認してください。'),
    (20, 'ファイルに書き込めませんでした。'),
    (21, '保存を取り消しました。'),
    (22, 'ファイル名が .CSV ではありません。'),
    (23, 'ファイル名が .PDF ではありません。'),
    (26, 'ＣＳＶファイルを書き出しています。'),
    (27, 'ＣＳＶファイルを書き出しました。'),
    (29, 'ＰＤＦファイルを作成しています。'),
    (37, '集計中です。しばらくお待ちください。'),
    (90, '画面定義ファイルを読み込めません。');
