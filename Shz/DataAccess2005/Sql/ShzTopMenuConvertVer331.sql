-- 33.1: 事務所の各顧問先に令和3年様式の様式テーブルの行（キーのみ）を作り、様式の案内を表示に戻す。
-- Adds a key-only row to each T_ShzVR030 form table for every client of the office that lacks one, and turns the form notice on.

INSERT INTO T_ShzVR030Fhyo1_3Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_ShzVR030Fhyo1_3Ippan X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_ShzVR030Fhyo2_1Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_ShzVR030Fhyo2_1Ippan X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_ShzVR030Fhyo2_2Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_ShzVR030Fhyo2_2Ippan X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_ShzVR030Fhyo2_3Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_ShzVR030Fhyo2_3Ippan X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_ShzVR030Fhyo4_3Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_ShzVR030Fhyo4_3Kani X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_ShzVR030Fhyo5_3Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_ShzVR030Fhyo5_3Kani X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

UPDATE T_ShzBase
SET YoshikiMessageKbn = 1, LastUpdateUserID = @LastUpdateUserID, LastUpdateTime = GETDATE()
WHERE JimushoID = @JimushoID;
