-- 31.2: 軽減税率の売上税額の計算の特例の区分（KeigenTokurei5_1/5_2/5_3Kbn）が未設定の顧問先を「なし」にする。
-- Sets the reduced-rate special-rule flags of T_ShzBase to 0 where they are not set yet.

UPDATE T_ShzBase
SET KeigenTokurei5_1Kbn = 0, LastUpdateUserID = @LastUpdateUserID, LastUpdateTime = GETDATE()
WHERE JimushoID = @JimushoID AND KeigenTokurei5_1Kbn IS NULL;

UPDATE T_ShzBase
SET KeigenTokurei5_2Kbn = 0, LastUpdateUserID = @LastUpdateUserID, LastUpdateTime = GETDATE()
WHERE JimushoID = @JimushoID AND KeigenTokurei5_2Kbn IS NULL;

UPDATE T_ShzBase
SET KeigenTokurei5_3Kbn = 0, LastUpdateUserID = @LastUpdateUserID, LastUpdateTime = GETDATE()
WHERE JimushoID = @JimushoID AND KeigenTokurei5_3Kbn IS NULL;
