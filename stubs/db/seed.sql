-- Seed data for the jobs: staff of company 1, postal codes, messages and one supplier.
INSERT INTO tanto (kaisya, cd, nm, password, level) VALUES
    (1, 101, '山田 太郎', 0, 1),
    (1, 102, '佐藤 花子', 1234, 3);

INSERT INTO zipmf (cd, nm1, nm2) VALUES
    (1000001, '東京都千代田区', '千代田'),
    (5300001, '大阪府大阪市北区', '梅田'),
    (9800811, '宮城県仙台市青葉区', '一番町');

INSERT INTO msg (kbn1, kbn2, msg1, msg2) VALUES
    (90, 90, '画面定義ファイルが読めません。', ''),
    (124, 86, '郵便番号マスタの読込みに失敗しました。', ''),
    (11, 11, '新規登録します。よろしいですか？', ''),
    (12, 12, '変更登録します。よろしいですか？', ''),
    (13, 13, '削除します。よろしいですか？', ''),
    (85, 41, ' は既に登録されています。', '別の仕入先番号を入力してください。'),
    (86, 42, ' は登録されていません。', '仕入先番号を確認してください。');

INSERT INTO siire (kaisya, cd, nm, kana, zipcd, addr1, addr2, tel, cyouai, pgmid) VALUES
    (1, 1001, '東西商事', 'ﾄｳｻﾞｲｼｮｳｼﾞ', '100-0001', '東京都千代田区', '千代田1-1', '03-1111-2222', 1001, 'MT1208');
