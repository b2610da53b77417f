-- 29.1: 還付申告出力と税理士欄の区分が未設定の顧問先を「なし」にする。
-- Sets the refund-output and tax-accountant print flags of T_ShzBase to 0 where they are not set yet.

UPDATE T_ShzBase
SET KanpuOutputKbn = 0, LastUpdateUserID = @LastUpdateUserID, LastUpdateTime = GETDATE()
WHERE JimushoID = @JimushoID AND KanpuOutputKbn IS NULL;

UPDATE T_ShzBase
SET ZeirishiJimushoNameKbn = 0, LastUpdateUserID = @LastUpdateUserID, LastUpdateTime = GETDATE()
WHERE JimushoID = @JimushoID AND ZeirishiJimushoNameKbn IS NULL;

UPDATE T_ShzBase
SET ZeirishiNameKbn = 0, LastUpdateUserID = @LastUpdateUserID, LastUpdateTime = GETDATE()
WHERE JimushoID = @JimushoID AND ZeirishiNameKbn IS NULL;

UPDATE T_ShzBase
SET ZeirishiTelKbn = 0, LastUpdateUserID = @LastUpdateUserID, LastUpdateTime = GETDATE()
WHERE JimushoID = @JimushoID AND ZeirishiTelKbn IS NULL;
