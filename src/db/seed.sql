-- A small seed: company 1, three stores, two years of daily sales up to today.
INSERT INTO systm VALUES (1, 4, 20);
INSERT INTO tenpo VALUES (1, 1, '本店'), (1, 2, '駅前店'), (1, 3, '郊外店');
INSERT INTO bumon VALUES (1, 10, '食品'), (1, 20, '日用品'), (1, 30, '衣料');
INSERT INTO maker VALUES (1, 100, 'あおば食品'), (1, 200, 'さくら製菓'), (1, 300, 'みどり工業');
INSERT INTO tanto VALUES (1, 1, '山田'), (1, 2, '佐藤');
INSERT INTO syohn
SELECT 1, t.cd, p.cd, p.nm, p.bumon, p.maker
FROM tenpo t
CROSS JOIN (VALUES (4901000000011, '食パン', 10, 100), (4901000000028, '牛乳', 10, 100),
                   (4901000000035, 'チョコレート', 10, 200), (4901000000042, '洗剤', 20, 300),
                   (4901000000059, 'タオル', 20, 300), (4901000000066, 'Tシャツ', 30, 300)) AS p(cd, nm, bumon, maker)
WHERE NOT (t.cd = 3 AND p.bumon = 30);
INSERT INTO urtzm
SELECT to_char(d, 'YYYYMMDD')::int, s.tenpo, s.bumon, s.maker, s.cd,
       q.kosu, q.kosu * (80 + (s.cd % 7) * 40), q.kosu * (20 + (s.cd % 5) * 6), 1 + q.kosu / 2
FROM generate_series(date_trunc('month', current_date) - interval '2 years', current_date, interval '1 day') AS d
CROSS JOIN syohn s
CROSS JOIN LATERAL (SELECT 3 + abs(hashtext(d::text || s.tenpo || s.cd)) % 18 AS kosu) q;
INSERT INTO eigyo
SELECT 1, t.cd, to_char(d, 'YYYYMMDD')::int, (ARRAY['晴れ', '曇り', '雨', '雪'])[1 + abs(hashtext(d::text || t.cd)) % 4]
FROM generate_series(date_trunc('month', current_date) - interval '2 years', current_date, interval '1 day') AS d
CROSS JOIN tenpo t;
INSERT INTO msg VALUES
  (15, '該当するデータがありません。'),
  (17, '入力内容に誤りがあります。確認してください。'),
  (20, 'ＰＤＦの書出しに失敗しました。'),
  (21, 'ＰＤＦの書出しを中止しました。'),
  (22, 'ファイルが使用中のため書き出せません。'),
  (29, 'ＰＤＦを書き出しました。'),
  (37, '集計中です。しばらくお待ちください。'),
  (90, '画面定義ファイルが読み込めません。');
