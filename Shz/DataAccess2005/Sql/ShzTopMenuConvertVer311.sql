-- 31.1: 事務所の各顧問先に10%税率の様式テーブルの行（キーのみ）を作り、様式の案内を表示に戻す。
-- Adds a key-only row to each T_Shz10Per form table for every client of the office that lacks one, and turns the form notice on.

INSERT INTO T_Shz10PerFhyo1_1Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_Shz10PerFhyo1_1Ippan X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_Shz10PerFhyo1_2Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_Shz10PerFhyo1_2Ippan X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_Shz10PerFhyo2_1Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_Shz10PerFhyo2_1Ippan X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_Shz10PerFhyo2_2Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_Shz10PerFhyo2_2Ippan X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_Shz10PerFhyo4_1Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_Shz10PerFhyo4_1Kani X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_Shz10PerFhyo4_2Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_Shz10PerFhyo4_2Kani X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_Shz10PerFhyo5_1Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_Shz10PerFhyo5_1Kani X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_Shz10PerFhyo5_2Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_Shz10PerFhyo5_2Kani X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_Shz10PerKazeiFudosan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_Shz10PerKazeiFudosan X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_Shz10PerKazeiJigyo (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_Shz10PerKazeiJigyo X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_Shz10PerKazeiNogyo (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_Shz10PerKazeiNogyo X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_Shz10PerKazeiShiire (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_Shz10PerKazeiShiire X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_Shz10PerKazeiUriage (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_Shz10PerKazeiUriage X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_Shz10PerKazeihyojun (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_Shz10PerKazeihyojun X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_Shz10PerShinkokushoIppan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_Shz10PerShinkokushoIppan X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_Shz10PerShinkokushoKani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_Shz10PerShinkokushoKani X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_Shz10PerT05x01x (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_Shz10PerT05x01x X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_Shz10PerT05x02x (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_Shz10PerT05x02x X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_Shz10PerT05x03x (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_Shz10PerT05x03x X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

UPDATE T_ShzBase
SET YoshikiMessageKbn = 1, LastUpdateUserID = @LastUpdateUserID, LastUpdateTime = GETDATE()
WHERE JimushoID = @JimushoID;
