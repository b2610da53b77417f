-- M_FwkMessageInfo: the message master. One row per message ID the code passes to the message helpers
-- (UIUtil.ShowMessage / ShowMessage2 / ShowBigMessage, ShzUICommon, FwkMessageInfoLogicGW). The kind is the ID's
-- second part (Con = Yes/No question, Err = error, War = warning, otherwise information); {key} is replaced by the
-- value the caller passes. Run after Pap05DB.sql; it replaces the rows it ships.

DELETE FROM M_FwkMessageInfo;
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'Cmm_Con_TorihikisakiJohoCutoff', NULL, N'{komoku}が入力できる文字数を超えたため、超えた部分を切り捨てました。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'Cmm_Con_TorihikisakiNumberInvalid', NULL, N'選択した取引先にはインボイス登録番号がないため、登録番号は設定していません。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'ERROR_Chukankikan', NULL, N'中間申告の計算期間は、課税期間内で正しく入力してください。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'ERROR_TOKAZEIKIKAN', NULL, N'課税期間は、事業年度内の1年未満の期間で正しく入力してください。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'ERROR_TONENDO2', NULL, N'当年事業年度(自)を入力し、(至)以前の日付にしてください。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'ErrZeimushoTeishutsubiFusei', NULL, N'適用開始日を入力した行には、税務署への提出日を入力してください。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'Exclusion_Err_Komonsaki', NULL, N'この顧問先は他のユーザーが使用中のため、処理できません。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'Exclusion_Err_Submenu', NULL, N'この顧問先の消費税メニューは他のユーザーが使用中のため、開けません。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'ID_Err_OutputKomonsakiSelect', NULL, N'出力する顧問先と部数を指定してください。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'Kkt_Err_AoiroFuicchi', NULL, N'青色申告の区分が個人決算システムの顧問先と一致しないため、引用できません。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'Shz_Con_5OkuOver', NULL, N'課税売上高が5億円を超えるため、全額控除はできません。控除税額の計算方法を{Keisan}に変更しますか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'Shz_Con_5OkuOverOutput', NULL, N'課税売上高が5億円を超えていますが、控除税額の計算方法が全額控除です。このまま出力しますか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'Shz_Con_95PerUnder', NULL, N'課税売上割合が95%未満のため、全額控除はできません。控除税額の計算方法を{Keisan}に変更しますか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'Shz_Con_95PerUnderOutput', NULL, N'課税売上割合が95%未満ですが、控除税額の計算方法が全額控除です。このまま出力しますか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'Shz_Con_DataUpdate', NULL, N'当年のデータを財務会計システム（または顧問先情報）から引用します。よろしいですか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'Shz_Con_Fuhyo5_4RanZeroErr', NULL, N'{Fuhyo}の{Kbn}欄は④の消費税額が0ですが、⑥以降に金額が入力されています。{Fuhyo}を修正しますか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'Shz_Con_K_Uriage_Chk1', NULL, N'基準期間の課税売上高が1,000万円以下です（免税事業者の場合があります）。このまま続けますか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'Shz_Con_K_Uriage_Chk2', NULL, N'基準期間の課税売上高が5,000万円を超えるため、簡易課税は適用できません。このまま続けますか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'Shz_Con_NotApplicableTokuKazei', NULL, N'課税売上割合が95%以上のため、特定課税仕入れ等の金額は申告の対象外です。入力済みの金額を削除しますか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'Shz_Con_NotApplicableTokuKazei2', NULL, N'特定課税仕入れ等の金額をすべて0にします。よろしいですか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'Shz_Con_RowDelete', NULL, N'選択した行を削除しますか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'Shz_Con_Tokurei_K_UriageOver', NULL, N'基準期間の課税売上高が5,000万円を超えるため、軽減税率の売上げ・仕入れの特例は適用できません。特例の選択を解除しますか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'Shz_Con_V272TokuKazeiErr', NULL, N'課税売上割合が95%以上のため、特定課税仕入れを行った課税事業者に該当しません。特定課税仕入れの選択を解除しますか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'Shz_Err_5OkuOver', NULL, N'課税売上高が5億円を超えるため、控除税額の計算方法に全額控除は選べません。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'Shz_Err_95PerUnder', NULL, N'課税売上割合が95%未満のため、控除税額の計算方法に全額控除は選べません。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'Shz_Err_Date', NULL, N'日付が正しくありません。特例の対象となる期間内の正しい日付を入力してください。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'Shz_Err_Eigyo_KazeiKikan', NULL, N'営業期間は対象期間内で入力してください。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'Shz_Err_JiOver', NULL, N'対象期間の(至)には(自)以降の日付を入力してください。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'Shz_Err_JigyoNendoFuicchi', NULL, N'事業年度の年が個人決算システムの顧問先と一致しないため、引用できません。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'Shz_Err_NotFoundClient', NULL, N'該当する顧問先が存在しません。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'Shz_Err_NotFoundKisu', NULL, N'顧問先の期数が登録されていないため、処理できません。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'Shz_Err_NotUseFudosan', NULL, N'この顧問先には不動産用の決算データがありません。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'Shz_Err_NotUseIppan', NULL, N'この顧問先には一般用の決算データがありません。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'Shz_Err_NotUseKoj', NULL, N'この顧問先は個人決算システムを使用していません。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'Shz_Err_NotUseNougyo', NULL, N'この顧問先には農業用の決算データがありません。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'Shz_Err_TokureiChofuku', NULL, N'計算表5-(2)の特例は、計算表5-(1)・5-(3)の特例と同時に選択できません。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'Shz_Err_Tokurei_K_UriageOver', NULL, N'基準期間の課税売上高が5,000万円を超えるため、軽減税率の売上げ・仕入れの特例は選択できません。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'Shz_Err_Tokurei_TekiyoKikan', NULL, N'{Tokurei}の対象期間が、特例の適用期間または課税期間の範囲外です。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'Shz_Err_Tokurei_TekiyoKikan2', NULL, N'対象期間は課税期間内で入力してください。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'Shz_War_YoshikiSelect', NULL, N'申告書の様式が「{Yoshiki}」になっていますが、この事業年度に適した様式は「{Tekisetsu}」です。様式を選び直しますか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageTitle, MessageContents) VALUES (N'Zai_Err_ZaiExclusion', NULL, N'この顧問先は財務会計システムで使用中のため、処理できません。');
