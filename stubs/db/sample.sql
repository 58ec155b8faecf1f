-- 試用のための見本データ（会社 1）：店舗、部門、仕入先、担当者、商品、発注明細
INSERT INTO tenpo (kaisya, cd, nm) VALUES (1, 1, '本店'), (1, 2, '駅前店');
INSERT INTO dbnri (kaisya, cd, nm) VALUES (1, 1, '食品'), (1, 2, '日用品');
INSERT INTO bunri (kaisya, cd, nm) VALUES (1, 11, '飲料'), (1, 21, '洗剤');
INSERT INTO bumon (kaisya, cd, nm) VALUES (1, 10, '酒類'), (1, 20, '菓子');
INSERT INTO siire (kaisya, cd, nm) VALUES (1, 100, '山田酒販'), (1, 200, '鈴木製菓');
INSERT INTO maker (kaisya, cd, nm) VALUES (1, 5000, '日本酒造');
INSERT INTO class (kaisya, cd, nm) VALUES (1, 1, '一般');
INSERT INTO regmf (kaisya, tenpo, cd, nm) VALUES (1, 1, 1, '１番レジ'), (1, 2, 1, '１番レジ');
INSERT INTO kmf (kaisya, ccd, nm) VALUES (1, 1000000000001, '佐藤花子');
INSERT INTO tanto (kaisya, cd, nm, password, level) VALUES (1, 2, '田中一郎', 1234, 1), (1, 3, '高橋次郎', 0, 1);
INSERT INTO syohn (kaisya, tenpo, cd, nm) VALUES
 (1, 1, 4901234567894, '純米酒７２０ｍｌ'), (1, 1, 4909876543210, 'チョコ菓子'),
 (1, 2, 4901234567894, '純米酒７２０ｍｌ'), (1, 2, 4909876543210, 'チョコ菓子');
INSERT INTO hacchu (kaisya, tenpo, s_date, s_time, denp, gyo, siire, ndate, itak, tokubai, tanto, bumon, jan, kosu, dkins, ukins, memo1) VALUES
 (1, 1, 20261201, 930, 1001, 1, 100, 20261203, 0, 0, 2, 10, 4901234567894, 12, 800, 1200, '定番'),
 (1, 1, 20261201, 930, 1001, 2, 200, 20261203, 1, 1, 2, 20, 4909876543210, 24, 80, 128, ''),
 (1, 2, 20261202, 1015, 2001, 1, 100, 20261204, 0, 0, 3, 10, 4901234567894, 6, 800, 1200, '追加'),
 (1, 2, 20261210, 1400, 2002, 1, 200, 20261212, 0, 1, 3, 20, 4909876543210, 10, 80, 130, '');
