-- 27.2: 事務所の各顧問先に平成27年改正の様式テーブルの行（キーのみ）を作り、様式の案内を表示に戻す。
-- Adds a key-only row to each T_ShzV272 form table for every client of the office that lacks one, and turns the form notice on.

INSERT INTO T_ShzV272Fhyo1Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_ShzV272Fhyo1Ippan X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_ShzV272Fhyo2Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_ShzV272Fhyo2Ippan X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_ShzV272Fhyo2_2Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_ShzV272Fhyo2_2Ippan X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_ShzV272FudosanKazei (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_ShzV272FudosanKazei X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_ShzV272JigyoKazei (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_ShzV272JigyoKazei X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_ShzV272KazeiShiire (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_ShzV272KazeiShiire X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_ShzV272KazeiUriage (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_ShzV272KazeiUriage X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_ShzV272NogyoKazei (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_ShzV272NogyoKazei X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_ShzV272ShinkokushoIppan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_ShzV272ShinkokushoIppan X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_ShzV272TokuKazeiShiire (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_ShzV272TokuKazeiShiire X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

UPDATE T_ShzBase
SET YoshikiMessageKbn = 1, LastUpdateUserID = @LastUpdateUserID, LastUpdateTime = GETDATE()
WHERE JimushoID = @JimushoID;
