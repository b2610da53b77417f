-- 24.0: 改正周知対応。事務所の全顧問先で様式の案内（YoshikiMessageKbn）を表示に戻す。
-- Turns the form notice (YoshikiMessageKbn) on for every client of the office.

UPDATE T_ShzBase
SET YoshikiMessageKbn = 1, LastUpdateUserID = @LastUpdateUserID, LastUpdateTime = GETDATE()
WHERE JimushoID = @JimushoID;
