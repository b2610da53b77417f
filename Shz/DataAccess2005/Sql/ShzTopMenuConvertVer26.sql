-- 26.0: 事務所の各顧問先に8%税率の様式テーブルの行（キーのみ）を作り、様式の案内を表示に戻す。
-- Adds a key-only row to each T_Shz8per form table for every client of the office that lacks one, and turns the form notice on.

INSERT INTO T_Shz8perFhyo1Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_Shz8perFhyo1Ippan X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_Shz8perFhyo2Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_Shz8perFhyo2Ippan X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_Shz8perFhyo2_2Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_Shz8perFhyo2_2Ippan X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_Shz8perFhyo4Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_Shz8perFhyo4Kani X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_Shz8perFhyo5Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_Shz8perFhyo5Kani X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_Shz8perFhyo5_2Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_Shz8perFhyo5_2Kani X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_Shz8perFudosanKazei (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_Shz8perFudosanKazei X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_Shz8perJigyoKazei (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_Shz8perJigyoKazei X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_Shz8perKazeiShiire (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_Shz8perKazeiShiire X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_Shz8perKazeiUriage (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_Shz8perKazeiUriage X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_Shz8perNogyoKazei (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_Shz8perNogyoKazei X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_Shz8perShinkokushoIppan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_Shz8perShinkokushoIppan X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_Shz8perShinkokushoKani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_Shz8perShinkokushoKani X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

UPDATE T_ShzBase
SET YoshikiMessageKbn = 1, LastUpdateUserID = @LastUpdateUserID, LastUpdateTime = GETDATE()
WHERE JimushoID = @JimushoID;
