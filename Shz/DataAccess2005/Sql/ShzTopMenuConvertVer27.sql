-- 27.0: 事務所の各顧問先に簡易課税第六種事業の様式テーブルの行（キーのみ）を作り、様式の案内を表示に戻す。
-- Adds a key-only row to each T_Shz6Shu form table for every client of the office that lacks one, and turns the form notice on.

INSERT INTO T_Shz6ShuFhyo5Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_Shz6ShuFhyo5Kani X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_Shz6ShuFhyo5_2Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_Shz6ShuFhyo5_2Kani X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

INSERT INTO T_Shz6ShuShinkokushoKani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime)
SELECT B.JimushoID, B.NaibuID, @LastUpdateUserID, GETDATE()
FROM T_ShzBase B
WHERE B.JimushoID = @JimushoID
AND NOT EXISTS (SELECT * FROM T_Shz6ShuShinkokushoKani X WHERE X.JimushoID = B.JimushoID AND X.NaibuID = B.NaibuID);

UPDATE T_ShzBase
SET YoshikiMessageKbn = 1, LastUpdateUserID = @LastUpdateUserID, LastUpdateTime = GETDATE()
WHERE JimushoID = @JimushoID;
