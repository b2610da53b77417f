-- 35.0: 2割特例の区分（NiwaritokureiKbn）が未設定の顧問先を「適用しない」にする。
-- Sets the 20% special-rule flag (NiwaritokureiKbn) to 0 where it is not set yet.

UPDATE T_ShzBase
SET NiwaritokureiKbn = 0, LastUpdateUserID = @LastUpdateUserID, LastUpdateTime = GETDATE()
WHERE JimushoID = @JimushoID AND NiwaritokureiKbn IS NULL;
