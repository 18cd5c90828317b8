-- Messages read by clsCommDB.FncGET_MSG, the print sequence of pfcGetRrinrSEQ_999.
CREATE TABLE MSG (
  NO   INTEGER PRIMARY KEY,
  MSG  VARCHAR(200) NOT NULL
);
CREATE SEQUENCE PRINT_SEQ START 1;

INSERT INTO MSG (NO, MSG) VALUES
  (20, '処理中にエラーが発生しました。'),
  (21, '保存を中止しました。'),
  (22, 'ファイルエラーのため保存できません。'),
  (23, 'ＣＳＶ書出しを中断しました。'),
  (24, '印刷中です。しばらくお待ちください。'),
  (25, '印刷が終了しました。'),
  (26, 'ＣＳＶ書出し中です。'),
  (27, 'ＣＳＶ書出しが終了しました。'),
  (28, 'ＰＤＦ作成中です。'),
  (29, 'ＰＤＦを作成しました。'),
  (90, '定義ファイルを読み込めませんでした。');
