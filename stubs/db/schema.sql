-- MT0205 の代替データベース（PostgreSQL）のスキーマです。stubs/ の代替実装がこの表を読みます。
-- 作り直しのため、既存の表は消してから作ります。
SET client_min_messages = warning;
DROP TABLE IF EXISTS msg, tenpo, dbnri, bunri, bumon, siire, maker, class, regmf, tanto, sname, syohn, kmf, systm, hacchu;
DROP SEQUENCE IF EXISTS seq_999;

-- メッセージ
CREATE TABLE msg (no integer PRIMARY KEY, msg text NOT NULL);

-- 会社ごとのコード・名称マスタ
CREATE TABLE tenpo (kaisya integer, cd integer, nm text NOT NULL, PRIMARY KEY (kaisya, cd));   -- 店舗
CREATE TABLE dbnri (kaisya integer, cd integer, nm text NOT NULL, PRIMARY KEY (kaisya, cd));   -- 大分類
CREATE TABLE bunri (kaisya integer, cd integer, nm text NOT NULL, PRIMARY KEY (kaisya, cd));   -- 分類
CREATE TABLE bumon (kaisya integer, cd integer, nm text NOT NULL, PRIMARY KEY (kaisya, cd));   -- 部門
CREATE TABLE siire (kaisya integer, cd integer, nm text NOT NULL, PRIMARY KEY (kaisya, cd));   -- 仕入先（取引先）
CREATE TABLE maker (kaisya integer, cd integer, nm text NOT NULL, PRIMARY KEY (kaisya, cd));   -- メーカー
CREATE TABLE class (kaisya integer, cd integer, nm text NOT NULL, PRIMARY KEY (kaisya, cd));   -- クラス
CREATE TABLE regmf (kaisya integer, tenpo integer, cd integer, nm text NOT NULL, PRIMARY KEY (kaisya, tenpo, cd));   -- レジ
CREATE TABLE kmf (kaisya integer, ccd bigint, nm text NOT NULL, PRIMARY KEY (kaisya, ccd));    -- 顧客

-- 担当者（password 0 はパスワード無し）
CREATE TABLE tanto (kaisya integer, cd bigint, nm text NOT NULL, password integer NOT NULL DEFAULT 0,
                    level integer NOT NULL DEFAULT 0, PRIMARY KEY (kaisya, cd));

-- その他名称（MAIN/SUB ごとの名称と値）
CREATE TABLE sname (kaisya integer, main integer, sub bigint, nm text NOT NULL DEFAULT '',
                    value1 numeric NOT NULL DEFAULT 0, PRIMARY KEY (kaisya, main, sub));

-- 商品（店舗ごと、cd は JAN）
CREATE TABLE syohn (kaisya integer, tenpo integer, cd bigint, nm text NOT NULL, PRIMARY KEY (kaisya, tenpo, cd));

-- システム（期首月、締日）
CREATE TABLE systm (kaisya integer PRIMARY KEY, hajime integer NOT NULL, sime integer NOT NULL);

-- 発注明細（日付は yyyymmdd、時間は hhmm）
CREATE TABLE hacchu (
    kaisya  integer NOT NULL,
    tenpo   integer NOT NULL,   -- 店舗
    s_date  integer NOT NULL,   -- 発注日
    s_time  integer NOT NULL DEFAULT 0,   -- 発注時間
    denp    integer NOT NULL,   -- 伝票番号
    gyo     integer NOT NULL,   -- 行
    siire   integer NOT NULL,   -- 仕入先
    ndate   integer NOT NULL,   -- 納品日付
    itak    integer NOT NULL DEFAULT 0,   -- 委託（0:直営）
    tokubai integer NOT NULL DEFAULT 0,   -- 特売（0:通常）
    tokukbn integer NOT NULL DEFAULT 0,   -- 特売区分
    furikae integer NOT NULL DEFAULT 2,   -- 振替区分
    tanto   integer NOT NULL,   -- 担当者
    dbnri   integer NOT NULL DEFAULT 0,   -- 大分類
    bunri   integer NOT NULL DEFAULT 0,   -- 分類
    bumon   integer NOT NULL,   -- 部門
    maker   integer NOT NULL DEFAULT 0,   -- メーカー
    class   integer NOT NULL DEFAULT 0,   -- クラス
    jan     bigint  NOT NULL,   -- 商品コード
    kosu    numeric NOT NULL,   -- 数量
    dkins   numeric NOT NULL,   -- 原価
    ukins   numeric NOT NULL,   -- 売価
    memo1   text    NOT NULL DEFAULT '',   -- 備考1
    PRIMARY KEY (kaisya, tenpo, s_date, denp, gyo)
);

-- 文書管理連番
CREATE SEQUENCE seq_999;
