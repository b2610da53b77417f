-- 27.1: 特定課税仕入の区分（TokuKazeiShiireKbn）が未設定の顧問先を「なし」にする。
-- Sets the reverse-charge purchase flag (TokuKazeiShiireKbn) to 0 where it is not set yet.

UPDATE T_ShzBase
SET TokuKazeiShiireKbn = 0, LastUpdateUserID = @LastUpdateUserID, LastUpdateTime = GETDATE()
WHERE JimushoID = @JimushoID AND TokuKazeiShiireKbn IS NULL;
