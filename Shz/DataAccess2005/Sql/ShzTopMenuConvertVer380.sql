-- 38.0: 2割特例の廃止。2026/09/30 より後に始まる事業年度の顧問先は 2割特例（NiwaritokureiKbn）を外す。
-- Clears NiwaritokureiKbn for clients whose business year starts after 2026/09/30, as the 20% special rule ends.

UPDATE T_ShzBase
SET NiwaritokureiKbn = 0, LastUpdateUserID = @LastUpdateUserID, LastUpdateTime = GETDATE()
WHERE JimushoID = @JimushoID
AND NiwaritokureiKbn = 1
AND EXISTS (SELECT * FROM M_CmmKomonsakiInfo K
            WHERE K.JimushoID = T_ShzBase.JimushoID AND K.NaibuID = T_ShzBase.NaibuID
            AND K.FromJigyoNendo > CONVERT(DATETIME, '2026/09/30', 111));
