-- Tables read and written by the replacement classes (clsSYSTM, clsTANTO, clsZIPMF,
-- clsCommDB, frmMASTER_GET), with a small sample data set. PostgreSQL stands in for Oracle.
DROP TABLE IF EXISTS systm, tanto, zipmf, msgmf;

-- システムマスター（会社ごとに１行）
CREATE TABLE systm (
    kaisya integer PRIMARY KEY,
    nm text NOT NULL, zipcd text NOT NULL, addr1 text NOT NULL, addr2 text NOT NULL,
    tel text NOT NULL, fax text NOT NULL, gengonm text NOT NULL,
    hosei integer NOT NULL, sime integer NOT NULL, hajime integer NOT NULL,
    haban integer NOT NULL, snban integer NOT NULL, tgban integer NOT NULL, idban integer NOT NULL,
    ukban integer NOT NULL, seiky integer NOT NULL, tnban integer NOT NULL, mcban integer NOT NULL,
    price1 numeric NOT NULL, price2 numeric NOT NULL, price3 numeric NOT NULL, price4 numeric NOT NULL,
    price5 numeric NOT NULL, price6 numeric NOT NULL, price7 numeric NOT NULL, price8 numeric NOT NULL,
    s_time integer NOT NULL, janaldir text NOT NULL, sirlock integer NOT NULL, urilock integer NOT NULL,
    hasu integer NOT NULL, hadengyo integer NOT NULL, tokgendo integer NOT NULL, sidengyo integer NOT NULL,
    iddengyo integer NOT NULL, urdengyo integer NOT NULL, tadengyo integer NOT NULL, multi_tax integer NOT NULL,
    tnmtno integer NOT NULL, pgmid text NOT NULL, tanto bigint NOT NULL
);

-- 担当者マスター
CREATE TABLE tanto (
    kaisya integer NOT NULL, cd bigint NOT NULL, nm text NOT NULL,
    password integer NOT NULL, level integer NOT NULL,
    PRIMARY KEY (kaisya, cd)
);

-- 郵便番号マスター
CREATE TABLE zipmf (cd integer PRIMARY KEY, nm1 text NOT NULL, nm2 text NOT NULL);

-- メッセージ
CREATE TABLE msgmf (msgno integer PRIMARY KEY, msg text NOT NULL);

-- 会社 1 は登録済み、会社 2 は未登録（新規登録用）
INSERT INTO systm VALUES (1, '株式会社サンプル商事', '100-0001', '東京都千代田区', '千代田1-1', '03-1234-5678', '03-1234-5679', '令和',
    18, 20, 4, 100, 200, 300, 400, 500, 600, 700, 800, 1, 2, 3, 4, 5, 6, 7, 8,
    930, 'C:\JOURNAL', 20260101, 20260201, 1, 10, 50, 12, 14, 16, 18, 1, 1, 'MT1201', 1);

-- 担当者 1 はパスワードなし（レベル 3）、2 はパスワード 1234（レベル 1）
INSERT INTO tanto VALUES (1, 1, '山田太郎', 0, 3), (1, 2, '佐藤花子', 1234, 1);

INSERT INTO zipmf VALUES
    (1000001, '東京都千代田区', '千代田'),
    (1500001, '東京都渋谷区', '神宮前'),
    (5300001, '大阪府大阪市北区', '梅田'),
    (4600001, '愛知県名古屋市中区', '三の丸');

INSERT INTO msgmf VALUES (90, 'メインフォームデータ取得に失敗しました');
