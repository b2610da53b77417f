-- Seed data for the SQL Server stand-in (stubs/SqlServer), loaded only with --seed.
-- It stands in for the client registration the rest of the system does: one office (Jalnorex00), one user (User01),
-- one individual client (NaibuID 1, fiscal year 2025/01/01-2025/12/31) and one corporate client (NaibuID 2,
-- fiscal year 2025/04/01-2026/03/31), both general method (KazeiKbn '2'), and one individual client on the simplified
-- method (NaibuID 3, KazeiKbn '1', one business type: JigyoKbn3, 70%), all registered for Shz (DataVersion 2005), with a
-- key-only row in each single-row T_Shz* table (other columns NULL or their defaults) so that the screens find their
-- first rows.

INSERT INTO M_CmmJimushoInfo (JimushoID) VALUES (N'Jalnorex00');
INSERT INTO M_FwkSystemInfo (JimushoID, ePAPSetupFlg) VALUES (N'Jalnorex00', 0);
INSERT INTO M_CmmShokuinInfo (JimushoID, ShokuinNumber, UserID, ZeirishiKbn, ShokuinName, LastUpdateUserID, LastUpdateTime)
    VALUES (N'Jalnorex00', N'0001', N'User01', 1, N'税理 太郎', N'User01', getdate());

INSERT INTO M_CmmKomonsakiInfo (JimushoID, NaibuID, KomonsakiID, KomonsakiName, KomonsakiNameFurigana, HojinKojinKbn,
    FukushaKbn, ShuseishinkokuKbn, FukusuJigyoKbn, ParentKbn, ParentNaibuID, GroupID, FromJigyoNendo, ToJigyoNendo,
    FromKazeiKikan, ToKazeiKikan, Kisu, KazeiKbn, ShinkokushoShuruiKbn, ShohizeiShoriHoho, JigyobunruiKbn,
    TeishutsusakiZeimushoCode, TeishutsusakiZeimushoName, ZipCode, Address1, Tel1, DaihyoshaName, JunzuruWariai,
    LastUpdateUserID, LastUpdateTime)
    VALUES (N'Jalnorex00', 1, N'000001', N'見本 一郎', N'ミホン イチロウ', 1,
    0, 0, 0, 0, 0, 0, '2025-01-01 00:00:00.000', '2025-12-31 00:00:00.000',
    '2025-01-01 00:00:00.000', '2025-12-31 00:00:00.000', 1, N'2', N'0', N'1', 0,
    N'01101', N'札幌中', N'060-0001', N'北海道札幌市中央区北一条西1-1', N'011-000-0001', N'見本 一郎', 0,
    N'User01', getdate());
INSERT INTO M_CmmKomonsakiInfo (JimushoID, NaibuID, KomonsakiID, KomonsakiName, KomonsakiNameFurigana, HojinKojinKbn,
    FukushaKbn, ShuseishinkokuKbn, FukusuJigyoKbn, ParentKbn, ParentNaibuID, GroupID, FromJigyoNendo, ToJigyoNendo,
    FromKazeiKikan, ToKazeiKikan, Kisu, KazeiKbn, ShinkokushoShuruiKbn, ShohizeiShoriHoho, JigyobunruiKbn,
    TeishutsusakiZeimushoCode, TeishutsusakiZeimushoName, ZipCode, Address1, Tel1, DaihyoshaName, Shihonkin, JunzuruWariai,
    LastUpdateUserID, LastUpdateTime)
    VALUES (N'Jalnorex00', 2, N'000002', N'株式会社見本商事', N'カブシキガイシャミホンショウジ', 0,
    0, 0, 0, 0, 0, 0, '2025-04-01 00:00:00.000', '2026-03-31 00:00:00.000',
    '2025-04-01 00:00:00.000', '2026-03-31 00:00:00.000', 10, N'2', N'0', N'1', 0,
    N'01101', N'札幌中', N'060-0002', N'北海道札幌市中央区北二条西2-2', N'011-000-0002', N'見本 次郎', 10000000, 0,
    N'User01', getdate());
INSERT INTO M_CmmKomonsakiInfo (JimushoID, NaibuID, KomonsakiID, KomonsakiName, KomonsakiNameFurigana, HojinKojinKbn,
    FukushaKbn, ShuseishinkokuKbn, FukusuJigyoKbn, ParentKbn, ParentNaibuID, GroupID, FromJigyoNendo, ToJigyoNendo,
    FromKazeiKikan, ToKazeiKikan, Kisu, KazeiKbn, ShinkokushoShuruiKbn, ShohizeiShoriHoho, JigyobunruiKbn, JigyoKbn3,
    TeishutsusakiZeimushoCode, TeishutsusakiZeimushoName, ZipCode, Address1, Tel1, DaihyoshaName, JunzuruWariai,
    LastUpdateUserID, LastUpdateTime)
    VALUES (N'Jalnorex00', 3, N'000003', N'見本 三郎', N'ミホン サブロウ', 1,
    0, 0, 0, 0, 0, 0, '2025-01-01 00:00:00.000', '2025-12-31 00:00:00.000',
    '2025-01-01 00:00:00.000', '2025-12-31 00:00:00.000', 1, N'1', N'0', N'1', 0, 1,
    N'01101', N'札幌中', N'060-0003', N'北海道札幌市中央区北三条西3-3', N'011-000-0003', N'見本 三郎', 0,
    N'User01', getdate());

INSERT INTO M_CmmKomonsakiShoriKbn (JimushoID, NaibuID, SubSystemID, SubSystemUseFlg, FromJigyoNendo, ToJigyoNendo,
    DataVersion, ShorijokyoKbn, LastUpdateUserID, LastUpdateTime)
    VALUES (N'Jalnorex00', 1, N'Shz', 1, '2025-01-01 00:00:00.000', '2025-12-31 00:00:00.000', 2005, N'0', N'User01', getdate());
INSERT INTO M_CmmKomonsakiShoriKbn (JimushoID, NaibuID, SubSystemID, SubSystemUseFlg, FromJigyoNendo, ToJigyoNendo,
    DataVersion, ShorijokyoKbn, LastUpdateUserID, LastUpdateTime)
    VALUES (N'Jalnorex00', 2, N'Shz', 1, '2025-04-01 00:00:00.000', '2026-03-31 00:00:00.000', 2005, N'0', N'User01', getdate());
INSERT INTO M_CmmKomonsakiShoriKbn (JimushoID, NaibuID, SubSystemID, SubSystemUseFlg, FromJigyoNendo, ToJigyoNendo,
    DataVersion, ShorijokyoKbn, LastUpdateUserID, LastUpdateTime)
    VALUES (N'Jalnorex00', 3, N'Shz', 1, '2025-01-01 00:00:00.000', '2025-12-31 00:00:00.000', 2005, N'0', N'User01', getdate());

INSERT INTO T_FwkKomonsakiPermission (JimushoID, KomonsakiID, UserID, LastUpdateUserID, LastUpdateTime)
    VALUES (N'Jalnorex00', N'000001', N'User01', N'User01', getdate());
INSERT INTO T_FwkKomonsakiPermission (JimushoID, KomonsakiID, UserID, LastUpdateUserID, LastUpdateTime)
    VALUES (N'Jalnorex00', N'000002', N'User01', N'User01', getdate());
INSERT INTO T_FwkKomonsakiPermission (JimushoID, KomonsakiID, UserID, LastUpdateUserID, LastUpdateTime)
    VALUES (N'Jalnorex00', N'000003', N'User01', N'User01', getdate());

INSERT INTO T_ShzBase (JimushoID, NaibuID, KanpuYoshikiKbn, ShinkokushoYoshikiKbn, FuhyoYoshikiKbn, YoshikiMessageKbn,
    KeigenTokurei5_1Kbn, KeigenTokurei5_2Kbn, KeigenTokurei5_3Kbn, NiwaritokureiKbn, LastUpdateUserID, LastUpdateTime)
    VALUES (N'Jalnorex00', 1, N'0', N'6', N'1', 0, 0, 0, 0, 0, N'User01', getdate());
INSERT INTO T_ShzBase (JimushoID, NaibuID, KanpuYoshikiKbn, ShinkokushoYoshikiKbn, FuhyoYoshikiKbn, YoshikiMessageKbn,
    KeigenTokurei5_1Kbn, KeigenTokurei5_2Kbn, KeigenTokurei5_3Kbn, NiwaritokureiKbn, LastUpdateUserID, LastUpdateTime)
    VALUES (N'Jalnorex00', 2, N'1', N'6', N'1', 0, 0, 0, 0, 0, N'User01', getdate());
INSERT INTO T_ShzBase (JimushoID, NaibuID, KanpuYoshikiKbn, ShinkokushoYoshikiKbn, FuhyoYoshikiKbn, YoshikiMessageKbn,
    KeigenTokurei5_1Kbn, KeigenTokurei5_2Kbn, KeigenTokurei5_3Kbn, NiwaritokureiKbn, LastUpdateUserID, LastUpdateTime)
    VALUES (N'Jalnorex00', 3, N'0', N'6', N'1', 0, 0, 0, 0, 0, N'User01', getdate());

-- key-only rows
INSERT INTO T_Shz10PerFhyo1_1Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_Shz10PerFhyo1_2Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_Shz10PerFhyo2_1Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_Shz10PerFhyo2_2Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_Shz10PerFhyo4_1Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_Shz10PerFhyo4_2Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_Shz10PerFhyo5_1Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_Shz10PerFhyo5_2Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_Shz10PerKazeiFudosan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_Shz10PerKazeihyojun (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_Shz10PerKazeiJigyo (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_Shz10PerKazeiNogyo (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_Shz10PerKazeiShiire (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_Shz10PerKazeiUriage (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_Shz10PerShinkokushoIppan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_Shz10PerShinkokushoKani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_Shz10PerT05x01x (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_Shz10PerT05x02x (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_Shz10PerT05x03x (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_Shz6ShuFhyo5_2Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_Shz6ShuFhyo5Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_Shz6ShuShinkokushoKani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_Shz8perFhyo1Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_Shz8perFhyo2_2Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_Shz8perFhyo2Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_Shz8perFhyo4Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_Shz8perFhyo5_2Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_Shz8perFhyo5Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_Shz8perFudosanKazei (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_Shz8perJigyoKazei (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_Shz8perKazeiShiire (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_Shz8perKazeiUriage (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_Shz8perNogyoKazei (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_Shz8perShinkokushoIppan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_Shz8perShinkokushoKani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzFhyo2Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzFhyo5Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzFudosanKazei (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzJigyoKazei (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzKanpuMeisaisho (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzKazeiShiire (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzKazeiUriage (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzKentoInfo (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzNofusho (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzNogyoKazei (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzShiireKojo (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzShiireKojoHojin (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzShinkokushoIppan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzShinkokushoKani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzV272Fhyo1Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzV272Fhyo2_2Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzV272Fhyo2Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzV272FudosanKazei (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzV272JigyoKazei (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzV272KazeiShiire (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzV272KazeiUriage (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzV272NogyoKazei (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzV272ShinkokushoIppan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzV272TokuKazeiShiire (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzVR030Fhyo1_3Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzVR030Fhyo2_1Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzVR030Fhyo2_2Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzVR030Fhyo2_3Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzVR030Fhyo4_3Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzVR030Fhyo5_3Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzVR051Fhyo2_1Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzVR051Fhyo2_2Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzVR051Fhyo2_3Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzVR051Fhyo6x (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzVR051ShinkokushoIppan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzVR051ShinkokushoKani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzVR060KazeiFudosan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzVR060KazeiJigyo (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzVR060KazeiNogyo (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzVR060KazeiShiire (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_ShzVR060KazeiUriage (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 1, N'User01', getdate());
INSERT INTO T_Shz10PerFhyo1_1Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_Shz10PerFhyo1_2Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_Shz10PerFhyo2_1Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_Shz10PerFhyo2_2Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_Shz10PerFhyo4_1Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_Shz10PerFhyo4_2Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_Shz10PerFhyo5_1Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_Shz10PerFhyo5_2Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_Shz10PerKazeiFudosan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_Shz10PerKazeihyojun (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_Shz10PerKazeiJigyo (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_Shz10PerKazeiNogyo (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_Shz10PerKazeiShiire (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_Shz10PerKazeiUriage (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_Shz10PerShinkokushoIppan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_Shz10PerShinkokushoKani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_Shz10PerT05x01x (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_Shz10PerT05x02x (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_Shz10PerT05x03x (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_Shz6ShuFhyo5_2Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_Shz6ShuFhyo5Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_Shz6ShuShinkokushoKani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_Shz8perFhyo1Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_Shz8perFhyo2_2Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_Shz8perFhyo2Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_Shz8perFhyo4Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_Shz8perFhyo5_2Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_Shz8perFhyo5Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_Shz8perFudosanKazei (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_Shz8perJigyoKazei (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_Shz8perKazeiShiire (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_Shz8perKazeiUriage (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_Shz8perNogyoKazei (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_Shz8perShinkokushoIppan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_Shz8perShinkokushoKani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzFhyo2Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzFhyo5Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzFudosanKazei (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzJigyoKazei (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzKanpuMeisaisho (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzKazeiShiire (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzKazeiUriage (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzKentoInfo (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzNofusho (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzNogyoKazei (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzShiireKojo (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzShiireKojoHojin (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzShinkokushoIppan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzShinkokushoKani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzV272Fhyo1Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzV272Fhyo2_2Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzV272Fhyo2Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzV272FudosanKazei (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzV272JigyoKazei (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzV272KazeiShiire (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzV272KazeiUriage (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzV272NogyoKazei (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzV272ShinkokushoIppan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzV272TokuKazeiShiire (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzVR030Fhyo1_3Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzVR030Fhyo2_1Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzVR030Fhyo2_2Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzVR030Fhyo2_3Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzVR030Fhyo4_3Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzVR030Fhyo5_3Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzVR051Fhyo2_1Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzVR051Fhyo2_2Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzVR051Fhyo2_3Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzVR051Fhyo6x (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzVR051ShinkokushoIppan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzVR051ShinkokushoKani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzVR060KazeiFudosan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzVR060KazeiJigyo (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzVR060KazeiNogyo (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzVR060KazeiShiire (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_ShzVR060KazeiUriage (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 2, N'User01', getdate());
INSERT INTO T_Shz10PerFhyo1_1Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_Shz10PerFhyo1_2Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_Shz10PerFhyo2_1Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_Shz10PerFhyo2_2Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_Shz10PerFhyo4_1Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_Shz10PerFhyo4_2Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_Shz10PerFhyo5_1Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_Shz10PerFhyo5_2Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_Shz10PerKazeiFudosan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_Shz10PerKazeihyojun (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_Shz10PerKazeiJigyo (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_Shz10PerKazeiNogyo (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_Shz10PerKazeiShiire (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_Shz10PerKazeiUriage (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_Shz10PerShinkokushoIppan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_Shz10PerShinkokushoKani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_Shz10PerT05x01x (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_Shz10PerT05x02x (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_Shz10PerT05x03x (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_Shz6ShuFhyo5_2Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_Shz6ShuFhyo5Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_Shz6ShuShinkokushoKani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_Shz8perFhyo1Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_Shz8perFhyo2_2Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_Shz8perFhyo2Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_Shz8perFhyo4Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_Shz8perFhyo5_2Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_Shz8perFhyo5Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_Shz8perFudosanKazei (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_Shz8perJigyoKazei (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_Shz8perKazeiShiire (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_Shz8perKazeiUriage (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_Shz8perNogyoKazei (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_Shz8perShinkokushoIppan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_Shz8perShinkokushoKani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzFhyo2Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzFhyo5Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzFudosanKazei (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzJigyoKazei (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzKanpuMeisaisho (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzKazeiShiire (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzKazeiUriage (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzKentoInfo (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzNofusho (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzNogyoKazei (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzShiireKojo (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzShiireKojoHojin (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzShinkokushoIppan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzShinkokushoKani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzV272Fhyo1Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzV272Fhyo2_2Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzV272Fhyo2Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzV272FudosanKazei (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzV272JigyoKazei (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzV272KazeiShiire (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzV272KazeiUriage (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzV272NogyoKazei (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzV272ShinkokushoIppan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzV272TokuKazeiShiire (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzVR030Fhyo1_3Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzVR030Fhyo2_1Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzVR030Fhyo2_2Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzVR030Fhyo2_3Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzVR030Fhyo4_3Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzVR030Fhyo5_3Kani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzVR051Fhyo2_1Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzVR051Fhyo2_2Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzVR051Fhyo2_3Ippan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzVR051Fhyo6x (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzVR051ShinkokushoIppan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzVR051ShinkokushoKani (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzVR060KazeiFudosan (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzVR060KazeiJigyo (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzVR060KazeiNogyo (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzVR060KazeiShiire (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
INSERT INTO T_ShzVR060KazeiUriage (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES (N'Jalnorex00', 3, N'User01', getdate());
