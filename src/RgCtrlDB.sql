-- RgCtrlDB: tables, seed rows and stored procedures of the reagent stock program
CREATE TABLE [dbo].[RgDaDetail] (RgCtrlNoDtl varchar(18) NOT NULL, Seq smallint NOT NULL, EffectYmd varchar(8) NOT NULL, EffectCod varchar(10) NOT NULL,
 UseVol int, RgCtrlNo varchar(16), Rsv1 varchar(40), Rsv2 varchar(40), Rsv3 varchar(40),
 AddDate smalldatetime DEFAULT (getdate()), AddM varchar(10), UppDate char(23) DEFAULT (getdate()), UpM varchar(10), DelFlg varchar(1) DEFAULT (''),
 CONSTRAINT [PK_RgDaDetail] PRIMARY KEY CLUSTERED ([RgCtrlNoDtl], [Seq], [EffectYmd], [EffectCod]))
GO
CREATE TABLE [dbo].[RgDaLog] (LogDate varchar(23) NOT NULL, Seq smallint NOT NULL, TblName varchar(20), Kbn varchar(3), LogDat text,
 CONSTRAINT [PK_RgDaLog] PRIMARY KEY CLUSTERED ([LogDate], [Seq]))
GO
CREATE TABLE [dbo].[RgDaOrder] (OrderYmd varchar(8) NOT NULL, OrderSeq smallint NOT NULL, RgSysNo varchar(6), Seq smallint,
 OrderCnt smallint DEFAULT (0), OrderAdj smallint DEFAULT (0), OrderCom varchar(40) DEFAULT (''), DelivedFlg tinyint DEFAULT (0), DelivedYmd varchar(8) DEFAULT (''),
 Rsv1 varchar(40) DEFAULT (''), Rsv2 varchar(40), Rsv3 varchar(40),
 AddDate smalldatetime DEFAULT (getdate()), AddM varchar(10), UppDate char(23) DEFAULT (getdate()), UpM varchar(10), DelFlg varchar(1) DEFAULT (''),
 CONSTRAINT [PK_RgDaOrder] PRIMARY KEY CLUSTERED ([OrderYmd], [OrderSeq]))
GO
CREATE TABLE [dbo].[RgDaReagent] (RgCtrlNo varchar(16) NOT NULL, DelivedDay varchar(8), RgSysNo varchar(6), Seq smallint, StockedNo tinyint DEFAULT (1),
 ExpYmd varchar(8), LotNo varchar(20), StockedCom varchar(40) DEFAULT (''), LabelFlg tinyint DEFAULT (0), DelivedFlg tinyint DEFAULT (0), DelivedYmd varchar(8) DEFAULT (''),
 ShipYmd varchar(8) DEFAULT (''), ShipCom varchar(40) DEFAULT (''), Rsv1 varchar(40), Rsv2 varchar(40), Rsv3 varchar(40),
 AddDate smalldatetime DEFAULT (getdate()), AddM varchar(10), UppDate char(23) DEFAULT (getdate()), UpM varchar(10), DelFlg varchar(1) DEFAULT (''),
 CONSTRAINT [PK_RgDaReagent] PRIMARY KEY CLUSTERED ([RgCtrlNo]))
GO
CREATE TABLE [dbo].[RgDaUsed] (RgCtrlNoDtl varchar(18) NOT NULL, RgCtrlNo varchar(16), StateFlg tinyint DEFAULT (0), UseSta varchar(8) DEFAULT (''), UseEnd varchar(8) DEFAULT (''),
 EndState tinyint DEFAULT (0), ErrComCod varchar(10) DEFAULT (''), Rsv1 varchar(40), Rsv2 varchar(40), Rsv3 varchar(40),
 AddDate smalldatetime DEFAULT (getdate()), AddM varchar(10), UppDate char(23) DEFAULT (getdate()), UpM varchar(10), DelFlg varchar(1) DEFAULT (''),
 CONSTRAINT [PK_RgDaUsed] PRIMARY KEY CLUSTERED ([RgCtrlNoDtl]))
GO
CREATE TABLE [dbo].[RgMsDealer] (DealerNo int NOT NULL, DealerName varchar(50), ZipCode varchar(8), Address1 varchar(60), Address2 varchar(60), TelNo varchar(15), FaxNo varchar(15),
 Email varchar(40), Tanto varchar(20), Title varchar(40), Memo varchar(40), Rsv1 varchar(40), Rsv2 varchar(40), Rsv3 varchar(40),
 AddDate smalldatetime DEFAULT (getdate()), AddM varchar(10), UppDate char(23) DEFAULT (getdate()), UpM varchar(10), DelFlg varchar(1) DEFAULT (''),
 CONSTRAINT [PK_RgMsDealer] PRIMARY KEY CLUSTERED ([DealerNo]))
GO
CREATE TABLE [dbo].[RgMsDevice] (DeviceNo int NOT NULL, DeviceName varchar(20), Rsv1 varchar(20), Rsv2 varchar(20), Rsv3 varchar(20),
 AddDate smalldatetime DEFAULT (getdate()), AddM varchar(10), UppDate char(23) DEFAULT (getdate()), UpM varchar(10), DelFlg varchar(1) DEFAULT (''),
 CONSTRAINT [PK_RgMsDevice] PRIMARY KEY CLUSTERED ([DeviceNo]))
GO
CREATE TABLE [dbo].[RgMsGroup] (GrpSysNo int NOT NULL, GrpNo varchar(4), GrpName varchar(20), Rsv1 varchar(20), Rsv2 varchar(20), Rsv3 varchar(20),
 AddDate smalldatetime DEFAULT (getdate()), AddM varchar(10), UppDate char(23) DEFAULT (getdate()), UpM varchar(10), DelFlg varchar(1) DEFAULT (''),
 CONSTRAINT [PK_RgMsGroup] PRIMARY KEY CLUSTERED ([GrpSysNo]))
GO
CREATE TABLE [dbo].[RgMsMaker] (MakerSysNo varchar(7) NOT NULL, MakerNo varchar(4), MakerName varchar(100), MakerRya varchar(100), Rsv1 varchar(20), Rsv2 varchar(20), Rsv3 varchar(20),
 AddDate smalldatetime DEFAULT (getdate()), AddM varchar(10), UppDate char(23) DEFAULT (getdate()), UpM varchar(10), DelFlg varchar(1) DEFAULT (''),
 CONSTRAINT [PK_RgMsMaker] PRIMARY KEY CLUSTERED ([MakerSysNo]))
GO
CREATE TABLE [dbo].[RgMsMaster] (RgSysNo varchar(6) NOT NULL, Seq smallint NOT NULL, RgID varchar(4), RgName varchar(200), RgRya varchar(200), DealerNo int, MakerSysNo varchar(7),
 GrpSysNo int, ItemNo varchar(100), StdVol varchar(100), Price int, OrderCnt tinyint, OrderSet tinyint, BarCodOut tinyint, BarCodTyp tinyint, StaSet tinyint,
 CodSta tinyint, CodEnd tinyint, ExpSta tinyint, ExpEnd tinyint, ExpTyp tinyint, LotSta tinyint, LotEnd tinyint, RgCod varchar(20), DeviceFlg tinyint, DeviceNo int, KouCod int,
 Rsv1 varchar(20), Rsv2 varchar(20), Rsv3 varchar(20),
 AddDate smalldatetime DEFAULT (getdate()), AddM varchar(10), UppDate char(23) DEFAULT (getdate()), UpM varchar(10), DelFlg varchar(1) DEFAULT (''),
 CONSTRAINT [PK_RgMsMaster] PRIMARY KEY CLUSTERED ([RgSysNo], [Seq]))
GO
CREATE TABLE [dbo].[RgMsSysCod] (SysShuCod varchar(2) NOT NULL, SysKanCod varchar(10) NOT NULL, KanRiDat1 varchar(40), KanRiDat2 varchar(40), Rsv1 varchar(20), Rsv2 varchar(20), Rsv3 varchar(20),
 AddDate smalldatetime DEFAULT (getdate()), AddM varchar(10), UppDate char(23) DEFAULT (getdate()), UpM varchar(10), DelFlg varchar(1) DEFAULT (''),
 CONSTRAINT [PK_RgMsSysCod] PRIMARY KEY CLUSTERED ([SysShuCod], [SysKanCod]))
GO
CREATE TABLE [dbo].[RgMsSysShu] (SysShuCod varchar(2) NOT NULL, SysShuMei varchar(24), BiKou varchar(80),
 AddDate smalldatetime DEFAULT (getdate()), AddM varchar(10), UppDate char(23) DEFAULT (getdate()), UpM varchar(10),
 CONSTRAINT [PK_RgMsSysShu] PRIMARY KEY CLUSTERED ([SysShuCod]))
GO
CREATE TABLE [dbo].[RgSample] (RgName varchar(200), RgNo varchar(20), MakerName varchar(100), MakerCod varchar(10))
GO
INSERT INTO [dbo].[RgMsDealer] (DealerNo, DealerName) VALUES (0, '全業者')
INSERT INTO [dbo].[RgMsGroup] (GrpSysNo, GrpNo, GrpName) VALUES (0, '0', '全分類')
INSERT INTO [dbo].[RgMsDevice] (DeviceNo, DeviceName) VALUES (0, '全機器')
INSERT INTO [dbo].[RgMsSysShu] (SysShuCod, SysShuMei, BiKou) VALUES ('BC', 'バーコード規格', 'SysKanCod = RgMsMaster.BarCodTyp')
INSERT INTO [dbo].[RgMsSysShu] (SysShuCod, SysShuMei, BiKou) VALUES ('EX', '使用期限書式', 'SysKanCod = RgMsMaster.ExpTyp')
INSERT INTO [dbo].[RgMsSysShu] (SysShuCod, SysShuMei, BiKou) VALUES ('FK', 'ファンクションキー', '')
INSERT INTO [dbo].[RgMsSysShu] (SysShuCod, SysShuMei, BiKou) VALUES ('PR', 'プリンター', 'KanRiDat1 = プリンター名(部分一致)')
INSERT INTO [dbo].[RgMsSysShu] (SysShuCod, SysShuMei, BiKou) VALUES ('TN', 'ログ対象テーブル', 'KanRiDat1 = テーブル名 KanRiDat2 = 表示名')
INSERT INTO [dbo].[RgMsSysShu] (SysShuCod, SysShuMei, BiKou) VALUES ('US', '使用者(発注書)', 'NA,NB = 施設名 TE = 電話 FA = FAX')
INSERT INTO [dbo].[RgMsSysCod] (SysShuCod, SysKanCod, KanRiDat1, KanRiDat2) VALUES ('BC', '0', 'GS1-128', '')
INSERT INTO [dbo].[RgMsSysCod] (SysShuCod, SysKanCod, KanRiDat1, KanRiDat2) VALUES ('BC', '1', 'JAN', '')
INSERT INTO [dbo].[RgMsSysCod] (SysShuCod, SysKanCod, KanRiDat1, KanRiDat2) VALUES ('BC', '2', 'その他形式', '')
INSERT INTO [dbo].[RgMsSysCod] (SysShuCod, SysKanCod, KanRiDat1, KanRiDat2) VALUES ('BC', '3', '分割形式', '')
INSERT INTO [dbo].[RgMsSysCod] (SysShuCod, SysKanCod, KanRiDat1, KanRiDat2) VALUES ('EX', '0', 'YYMMDD', '')
INSERT INTO [dbo].[RgMsSysCod] (SysShuCod, SysKanCod, KanRiDat1, KanRiDat2) VALUES ('EX', '1', 'YYMM00', '')
INSERT INTO [dbo].[RgMsSysCod] (SysShuCod, SysKanCod, KanRiDat1, KanRiDat2) VALUES ('EX', '2', 'MMDDYY', '')
INSERT INTO [dbo].[RgMsSysCod] (SysShuCod, SysKanCod, KanRiDat1, KanRiDat2) VALUES ('PR', '01', 'PDF', 'A4 発注書')
INSERT INTO [dbo].[RgMsSysCod] (SysShuCod, SysKanCod, KanRiDat1, KanRiDat2) VALUES ('US', 'NA', '臨床検査室', '施設名')
INSERT INTO [dbo].[RgMsSysCod] (SysShuCod, SysKanCod, KanRiDat1, KanRiDat2) VALUES ('US', 'NB', '試薬管理担当', '部署名')
INSERT INTO [dbo].[RgMsSysCod] (SysShuCod, SysKanCod, KanRiDat1, KanRiDat2) VALUES ('US', 'TE', '', '電話番号')
INSERT INTO [dbo].[RgMsSysCod] (SysShuCod, SysKanCod, KanRiDat1, KanRiDat2) VALUES ('US', 'FA', '', 'FAX番号')
INSERT INTO [dbo].[RgMsSysCod] (SysShuCod, SysKanCod, KanRiDat1, KanRiDat2) VALUES ('TN', '00', '', '全て')
INSERT INTO [dbo].[RgMsSysCod] (SysShuCod, SysKanCod, KanRiDat1, KanRiDat2) VALUES ('TN', '01', 'RgDaOrder', '注文')
INSERT INTO [dbo].[RgMsSysCod] (SysShuCod, SysKanCod, KanRiDat1, KanRiDat2) VALUES ('TN', '02', 'RgDaReagent', '入庫')
INSERT INTO [dbo].[RgMsSysCod] (SysShuCod, SysKanCod, KanRiDat1, KanRiDat2) VALUES ('TN', '03', 'RgDaUsed', '出庫')
INSERT INTO [dbo].[RgMsSysCod] (SysShuCod, SysKanCod, KanRiDat1, KanRiDat2) VALUES ('TN', '04', 'RgMsMaster', '試薬マスター')
INSERT INTO [dbo].[RgMsSysCod] (SysShuCod, SysKanCod, KanRiDat1, KanRiDat2) VALUES ('TN', '05', 'RgMsDealer', '業者マスター')
INSERT INTO [dbo].[RgMsSysCod] (SysShuCod, SysKanCod, KanRiDat1, KanRiDat2) VALUES ('TN', '06', 'RgMsGroup', '分類マスター')
INSERT INTO [dbo].[RgMsSysCod] (SysShuCod, SysKanCod, KanRiDat1, KanRiDat2) VALUES ('TN', '07', 'RgMsMaker', 'メーカーマスター')
INSERT INTO [dbo].[RgMsSysCod] (SysShuCod, SysKanCod, KanRiDat1, KanRiDat2) VALUES ('TN', '08', 'RgMsDevice', '機器マスター')
INSERT INTO [dbo].[RgMsSysCod] (SysShuCod, SysKanCod, KanRiDat1, KanRiDat2) VALUES ('TN', '09', 'RgMsSysCod', 'システムコード')
GO
-- Orders of a period with master names; @HaChu 0 all, 1 not yet ordered (未発注分のみ), 2 not delivered, 4 ordered and not delivered
CREATE PROCEDURE [dbo].[Rg_DaOrderRead] @StaOrderYmd varchar(8), @EndOrderYmd varchar(8), @DealerNo int = 0, @GrpSysNo int = 0, @DeviceNo int = 0, @HaChu int = 0 AS
BEGIN
 SET NOCOUNT ON
 SELECT o.OrderYmd AS 注文日, o.OrderSeq AS [No], o.RgSysNo AS 管理ID, m.RgName AS 試薬名称, d.DealerName AS 業者, g.GrpName AS 分類, v.DeviceName AS 使用機器,
  o.OrderCnt AS 注文数, o.OrderAdj AS 修正数, o.OrderCom AS コメント, m.RgCod AS 商品コード, o.Seq, m.RgRya AS 試薬略称, k.MakerName AS メーカー名, m.ItemNo AS 品番,
  m.StdVol AS 規格容量, o.AddM AS 注文者, o.DelivedFlg, o.DelivedYmd, o.Rsv1, o.AddDate, o.UppDate
 FROM RgDaOrder o LEFT JOIN RgMsMaster m ON m.RgSysNo = o.RgSysNo AND m.Seq = o.Seq LEFT JOIN RgMsDealer d ON d.DealerNo = m.DealerNo
  LEFT JOIN RgMsGroup g ON g.GrpSysNo = m.GrpSysNo LEFT JOIN RgMsDevice v ON v.DeviceNo = m.DeviceNo LEFT JOIN RgMsMaker k ON k.MakerSysNo = m.MakerSysNo
 WHERE o.OrderYmd BETWEEN @StaOrderYmd AND @EndOrderYmd AND ISNULL(o.DelFlg, '') <> 'D'
  AND (@DealerNo = 0 OR m.DealerNo = @DealerNo) AND (@GrpSysNo = 0 OR m.GrpSysNo = @GrpSysNo) AND (@DeviceNo = 0 OR m.DeviceNo = @DeviceNo)
  AND (@HaChu = 0 OR (ISNULL(o.DelivedFlg, 0) = 0 AND (@HaChu = 2 OR (@HaChu = 1 AND ISNULL(o.Rsv1, '') = '') OR (@HaChu = 4 AND ISNULL(o.Rsv1, '') <> ''))))
 ORDER BY o.OrderYmd, o.OrderSeq
END
GO
-- Undelivered orders of one reagent placed on or before @StaYmd (yyyy/MM/dd), oldest first
CREATE PROCEDURE [dbo].[Rg_DaOrderSel] @RgSysNo varchar(6), @StaYmd varchar(10) AS
BEGIN
 SET NOCOUNT ON
 SELECT OrderYmd AS 注文日, OrderSeq AS [No], OrderCnt AS 注文数, OrderAdj AS 修正数, OrderCom AS コメント, Rsv1 AS 発注日
 FROM RgDaOrder WHERE RgSysNo = @RgSysNo AND ISNULL(DelivedFlg, 0) = 0 AND ISNULL(DelFlg, '') <> 'D' AND OrderYmd <= REPLACE(@StaYmd, '/', '')
 ORDER BY OrderYmd, OrderSeq
END
GO
-- New order; returns its number (OrderSeq) within the day
CREATE PROCEDURE [dbo].[Rg_DaOrderAdd] @OrderYmd varchar(8), @RgSysNo varchar(6), @Seq smallint, @OrderCnt smallint, @OrderAdj smallint, @OrderCom varchar(40), @AddM varchar(10) AS
BEGIN
 SET NOCOUNT ON
 DECLARE @No int
 SELECT @No = ISNULL(MAX(OrderSeq), 0) + 1 FROM RgDaOrder WHERE OrderYmd = @OrderYmd
 INSERT INTO RgDaOrder (OrderYmd, OrderSeq, RgSysNo, Seq, OrderCnt, OrderAdj, OrderCom, AddM) VALUES (@OrderYmd, @No, @RgSysNo, @Seq, @OrderCnt, @OrderAdj, @OrderCom, @AddM)
 RETURN @No
END
GO
-- Changes 修正数 and comment; 1 done, -1 not found
CREATE PROCEDURE [dbo].[Rg_DaOrderUpd] @OrderYmd varchar(8), @OrderSeq smallint, @OrderAdj smallint, @OrderCom varchar(40), @UpM varchar(10) AS
BEGIN
 SET NOCOUNT ON
 UPDATE RgDaOrder SET OrderAdj = @OrderAdj, OrderCom = @OrderCom, UpM = @UpM, UppDate = CONVERT(char(23), GETDATE(), 121) WHERE OrderYmd = @OrderYmd AND OrderSeq = @OrderSeq
 RETURN CASE WHEN @@ROWCOUNT > 0 THEN 1 ELSE -1 END
END
GO
-- Cancels an order: @DelFlg 'D' marks it deleted, '' (forced) removes it; 1 done, -1 not found
CREATE PROCEDURE [dbo].[Rg_DaOrderDel] @OrderYmd varchar(8), @OrderSeq smallint, @UpM varchar(10), @DelFlg varchar(1) AS
BEGIN
 SET NOCOUNT ON
 IF NOT EXISTS (SELECT * FROM RgDaOrder WHERE OrderYmd = @OrderYmd AND OrderSeq = @OrderSeq) RETURN -1
 IF @DelFlg = 'D'
  UPDATE RgDaOrder SET DelFlg = 'D', UpM = @UpM, UppDate = CONVERT(char(23), GETDATE(), 121) WHERE OrderYmd = @OrderYmd AND OrderSeq = @OrderSeq
 ELSE
  DELETE FROM RgDaOrder WHERE OrderYmd = @OrderYmd AND OrderSeq = @OrderSeq
 RETURN 1
END
GO
-- Sets (yyyy/MM/dd) or clears ('') the 発注日 kept in Rsv1; 1 done, -1 not found
CREATE PROCEDURE [dbo].[Rg_DaOrderRsv1Upd] @OrderYmd varchar(8), @OrderSeq smallint, @Rsv1 varchar(20), @UpM varchar(10) AS
BEGIN
 SET NOCOUNT ON
 UPDATE RgDaOrder SET Rsv1 = @Rsv1, UpM = @UpM, UppDate = CONVERT(char(23), GETDATE(), 121) WHERE OrderYmd = @OrderYmd AND OrderSeq = @OrderSeq
 RETURN CASE WHEN @@ROWCOUNT > 0 THEN 1 ELSE -1 END
END
GO
-- Marks delivered (@Delived a date or '99999999') or not delivered (''); 1 done, -1 not found
CREATE PROCEDURE [dbo].[Rg_DaOrderDelivedUpd] @OrderYmd varchar(8), @OrderSeq smallint, @Delived varchar(8), @UpM varchar(10) AS
BEGIN
 SET NOCOUNT ON
 UPDATE RgDaOrder SET DelivedFlg = CASE WHEN @Delived = '' THEN 0 ELSE 1 END, DelivedYmd = @Delived, UpM = @UpM, UppDate = CONVERT(char(23), GETDATE(), 121)
 WHERE OrderYmd = @OrderYmd AND OrderSeq = @OrderSeq
 RETURN CASE WHEN @@ROWCOUNT > 0 THEN 1 ELSE -1 END
END
GO
-- Received entries (packages) of a period; @JyoKyoFlg < 0 gives the columns without rows
CREATE PROCEDURE [dbo].[Rg_DaReagentRead] @StaOrderYmd varchar(8), @EndOrderYmd varchar(8), @DealerNo int = 0, @GrpSysNo int = 0, @DeviceNo int = 0, @JyoKyoFlg int = 0 AS
BEGIN
 SET NOCOUNT ON
 SELECT CAST(RIGHT(r.RgCtrlNo, 2) AS int) AS 入庫番号, r.RgSysNo AS 管理ID, m.RgName AS 試薬名称, r.ExpYmd AS 使用期限, r.LotNo, m.StdVol AS 規格容量, d.DealerName AS 業者,
  r.StockedCom AS コメント, r.LabelFlg, r.RgCtrlNo AS 管理番号, r.DelivedDay AS 入庫日, r.Seq, g.GrpName AS 分類,
  (SELECT MAX(u.UseSta) FROM RgDaUsed u WHERE u.RgCtrlNo = r.RgCtrlNo AND u.StateFlg <> 0) AS 出庫日, r.UppDate, ISNULL(m.BarCodOut, 0) AS ラベル枚数, r.StockedNo
 FROM RgDaReagent r LEFT JOIN RgMsMaster m ON m.RgSysNo = r.RgSysNo AND m.Seq = r.Seq LEFT JOIN RgMsDealer d ON d.DealerNo = m.DealerNo LEFT JOIN RgMsGroup g ON g.GrpSysNo = m.GrpSysNo
 WHERE r.DelivedDay BETWEEN @StaOrderYmd AND @EndOrderYmd AND @JyoKyoFlg >= 0 AND ISNULL(r.DelFlg, '') <> 'D'
  AND (@DealerNo = 0 OR m.DealerNo = @DealerNo) AND (@GrpSysNo = 0 OR m.GrpSysNo = @GrpSysNo) AND (@DeviceNo = 0 OR m.DeviceNo = @DeviceNo)
 ORDER BY r.DelivedDay, r.AddDate, r.RgCtrlNo
END
GO
-- One received entry by its control number (label data)
CREATE PROCEDURE [dbo].[Rg_DaReagentSel] @RgCtrlNo varchar(16) AS
BEGIN
 SET NOCOUNT ON
 SELECT CAST(RIGHT(r.RgCtrlNo, 2) AS int) AS 入庫番号, r.RgSysNo AS 管理ID, m.RgName AS 試薬名称, r.ExpYmd AS 使用期限, r.LotNo, m.StdVol AS 規格容量, d.DealerName AS 業者,
  r.StockedCom AS コメント, r.LabelFlg, r.RgCtrlNo AS 管理番号, r.DelivedDay AS 入庫日, r.Seq, g.GrpName AS 分類,
  (SELECT MAX(u.UseSta) FROM RgDaUsed u WHERE u.RgCtrlNo = r.RgCtrlNo AND u.StateFlg <> 0) AS 出庫日, r.UppDate, ISNULL(m.BarCodOut, 0) AS ラベル枚数, r.StockedNo
 FROM RgDaReagent r LEFT JOIN RgMsMaster m ON m.RgSysNo = r.RgSysNo AND m.Seq = r.Seq LEFT JOIN RgMsDealer d ON d.DealerNo = m.DealerNo LEFT JOIN RgMsGroup g ON g.GrpSysNo = m.GrpSysNo
 WHERE r.RgCtrlNo = @RgCtrlNo AND ISNULL(r.DelFlg, '') <> 'D'
END
GO
-- Receives one package: RgCtrlNo = day + 管理ID + entry no (2), one RgDaUsed bottle per label (BarCodOut, min 1); first entry of the day delivers the oldest open order; returns the entry no
CREATE PROCEDURE [dbo].[Rg_DaReagentAdd] @DelivedDay varchar(8), @RgSysNo varchar(6), @Seq smallint, @ExpYmd varchar(8), @LotNo varchar(20), @StockedCom varchar(40), @AddM varchar(10) AS
BEGIN
 SET NOCOUNT ON
 DECLARE @No int, @Cnt int, @k int, @Ctl varchar(16), @OY varchar(8), @OS smallint
 SELECT @No = ISNULL(MAX(CAST(RIGHT(RgCtrlNo, 2) AS int)), 0) + 1 FROM RgDaReagent WHERE DelivedDay = @DelivedDay AND RgSysNo = @RgSysNo
 SELECT @Cnt = ISNULL(MAX(BarCodOut), 0) FROM RgMsMaster WHERE RgSysNo = @RgSysNo AND Seq = @Seq
 IF @Cnt < 1 SET @Cnt = 1
 IF @Cnt > 99 SET @Cnt = 99
 SET @Ctl = @DelivedDay + @RgSysNo + RIGHT('0' + CONVERT(varchar(3), @No), 2)
 INSERT INTO RgDaReagent (RgCtrlNo, DelivedDay, RgSysNo, Seq, StockedNo, ExpYmd, LotNo, StockedCom, DelivedFlg, DelivedYmd, AddM)
  VALUES (@Ctl, @DelivedDay, @RgSysNo, @Seq, @Cnt, @ExpYmd, @LotNo, @StockedCom, 1, @DelivedDay, @AddM)
 INSERT INTO RgDaUsed (RgCtrlNoDtl, RgCtrlNo, AddM) VALUES (@Ctl + '01', @Ctl, @AddM)
 SET @k = 1
 INSERT INTO RgDaUsed (RgCtrlNoDtl, RgCtrlNo, AddM) SELECT @Ctl + RIGHT('0' + CONVERT(varchar(3), CAST(RIGHT(RgCtrlNoDtl, 2) AS int) + @k), 2), @Ctl, @AddM FROM RgDaUsed WHERE RgCtrlNo = @Ctl AND CAST(RIGHT(RgCtrlNoDtl, 2) AS int) + @k <= @Cnt
 SET @k = 2
 INSERT INTO RgDaUsed (RgCtrlNoDtl, RgCtrlNo, AddM) SELECT @Ctl + RIGHT('0' + CONVERT(varchar(3), CAST(RIGHT(RgCtrlNoDtl, 2) AS int) + @k), 2), @Ctl, @AddM FROM RgDaUsed WHERE RgCtrlNo = @Ctl AND CAST(RIGHT(RgCtrlNoDtl, 2) AS int) + @k <= @Cnt
 SET @k = 4
 INSERT INTO RgDaUsed (RgCtrlNoDtl, RgCtrlNo, AddM) SELECT @Ctl + RIGHT('0' + CONVERT(varchar(3), CAST(RIGHT(RgCtrlNoDtl, 2) AS int) + @k), 2), @Ctl, @AddM FROM RgDaUsed WHERE RgCtrlNo = @Ctl AND CAST(RIGHT(RgCtrlNoDtl, 2) AS int) + @k <= @Cnt
 SET @k = 8
 INSERT INTO RgDaUsed (RgCtrlNoDtl, RgCtrlNo, AddM) SELECT @Ctl + RIGHT('0' + CONVERT(varchar(3), CAST(RIGHT(RgCtrlNoDtl, 2) AS int) + @k), 2), @Ctl, @AddM FROM RgDaUsed WHERE RgCtrlNo = @Ctl AND CAST(RIGHT(RgCtrlNoDtl, 2) AS int) + @k <= @Cnt
 SET @k = 16
 INSERT INTO RgDaUsed (RgCtrlNoDtl, RgCtrlNo, AddM) SELECT @Ctl + RIGHT('0' + CONVERT(varchar(3), CAST(RIGHT(RgCtrlNoDtl, 2) AS int) + @k), 2), @Ctl, @AddM FROM RgDaUsed WHERE RgCtrlNo = @Ctl AND CAST(RIGHT(RgCtrlNoDtl, 2) AS int) + @k <= @Cnt
 SET @k = 32
 INSERT INTO RgDaUsed (RgCtrlNoDtl, RgCtrlNo, AddM) SELECT @Ctl + RIGHT('0' + CONVERT(varchar(3), CAST(RIGHT(RgCtrlNoDtl, 2) AS int) + @k), 2), @Ctl, @AddM FROM RgDaUsed WHERE RgCtrlNo = @Ctl AND CAST(RIGHT(RgCtrlNoDtl, 2) AS int) + @k <= @Cnt
 SET @k = 64
 INSERT INTO RgDaUsed (RgCtrlNoDtl, RgCtrlNo, AddM) SELECT @Ctl + RIGHT('0' + CONVERT(varchar(3), CAST(RIGHT(RgCtrlNoDtl, 2) AS int) + @k), 2), @Ctl, @AddM FROM RgDaUsed WHERE RgCtrlNo = @Ctl AND CAST(RIGHT(RgCtrlNoDtl, 2) AS int) + @k <= @Cnt
 IF NOT EXISTS (SELECT * FROM RgDaReagent WHERE DelivedDay = @DelivedDay AND RgSysNo = @RgSysNo AND RgCtrlNo <> @Ctl AND ISNULL(DelFlg, '') <> 'D')
 BEGIN
  SELECT @OY = MIN(OrderYmd) FROM RgDaOrder WHERE RgSysNo = @RgSysNo AND ISNULL(DelivedFlg, 0) = 0 AND ISNULL(DelFlg, '') <> 'D' AND OrderYmd <= @DelivedDay
  SELECT @OS = MIN(OrderSeq) FROM RgDaOrder WHERE OrderYmd = @OY AND RgSysNo = @RgSysNo AND ISNULL(DelivedFlg, 0) = 0 AND ISNULL(DelFlg, '') <> 'D'
  UPDATE RgDaOrder SET DelivedFlg = 1, DelivedYmd = @DelivedDay, UpM = @AddM, UppDate = CONVERT(char(23), GETDATE(), 121) WHERE OrderYmd = @OY AND OrderSeq = @OS
 END
 RETURN @No
END
GO
-- Changes the receiving comment; 1 done, -1 not found
CREATE PROCEDURE [dbo].[Rg_DaReagentUpd] @RgCtrlNo varchar(16), @StockedCom varchar(40), @UpM varchar(10) AS
BEGIN
 SET NOCOUNT ON
 UPDATE RgDaReagent SET StockedCom = @StockedCom, UpM = @UpM, UppDate = CONVERT(char(23), GETDATE(), 121) WHERE RgCtrlNo = @RgCtrlNo
 RETURN CASE WHEN @@ROWCOUNT > 0 THEN 1 ELSE -1 END
END
GO
-- Cancels a received entry and its bottles: @DelFlg 'D' marks it deleted, '' (forced) removes it; the day's delivery is undone when no entry is left; 1 done, -1 not found
CREATE PROCEDURE [dbo].[Rg_DaReagentDel] @RgCtrlNo varchar(16), @UpM varchar(10), @DelFlg varchar(1) AS
BEGIN
 SET NOCOUNT ON
 DECLARE @Day varchar(8), @Sys varchar(6)
 SELECT @Day = DelivedDay, @Sys = RgSysNo FROM RgDaReagent WHERE RgCtrlNo = @RgCtrlNo AND ISNULL(DelFlg, '') <> 'D'
 IF @Day IS NULL RETURN -1
 DELETE FROM RgDaUsed WHERE RgCtrlNo = @RgCtrlNo
 IF @DelFlg = 'D'
  UPDATE RgDaReagent SET DelFlg = 'D', UpM = @UpM, UppDate = CONVERT(char(23), GETDATE(), 121) WHERE RgCtrlNo = @RgCtrlNo
 ELSE
  DELETE FROM RgDaReagent WHERE RgCtrlNo = @RgCtrlNo
 IF NOT EXISTS (SELECT * FROM RgDaReagent WHERE DelivedDay = @Day AND RgSysNo = @Sys AND ISNULL(DelFlg, '') <> 'D')
  UPDATE RgDaOrder SET DelivedFlg = 0, DelivedYmd = '', UpM = @UpM, UppDate = CONVERT(char(23), GETDATE(), 121) WHERE RgSysNo = @Sys AND DelivedYmd = @Day
 RETURN 1
END
GO
-- Received stock grouped by day, reagent, expiry and lot over a period (入庫一覧): 入庫数 packages
CREATE PROCEDURE [dbo].[Rg_DaReagentNyuKo] @StaOrderYmd varchar(8), @EndOrderYmd varchar(8), @DealerNo int = 0, @GrpSysNo int = 0, @DeviceNo int = 0, @JyoKyoFlg int = 0 AS
BEGIN
 SET NOCOUNT ON
 SELECT t.DelivedDay AS 入庫日, t.RgSysNo AS 管理ID, m.RgName AS 試薬名称, t.ExpYmd AS 使用期限, t.LotNo, t.N AS 入庫数, t.N - t.P AS 出庫数, t.P AS 在庫数, t.Z AS 内訳,
  d.DealerName AS 業者, g.GrpName AS 分類, v.DeviceName AS 使用機器, t.Seq, m.RgRya AS 試薬略称, m.StdVol AS 規格容量, m.ItemNo AS 品番
 FROM (SELECT e.RgSysNo, e.Seq, e.DelivedDay, e.ExpYmd, e.LotNo, COUNT(*) AS N, SUM(CASE WHEN e.Z > 0 THEN 1 ELSE 0 END) AS P, SUM(e.Z) AS Z
  FROM (SELECT r.RgSysNo, r.Seq, r.DelivedDay, r.ExpYmd, r.LotNo, (SELECT COUNT(*) FROM RgDaUsed u WHERE u.RgCtrlNo = r.RgCtrlNo AND u.StateFlg = 0) AS Z
   FROM RgDaReagent r WHERE ISNULL(r.DelFlg, '') <> 'D' AND r.DelivedDay BETWEEN @StaOrderYmd AND @EndOrderYmd) e
  GROUP BY e.RgSysNo, e.Seq, e.DelivedDay, e.ExpYmd, e.LotNo) t
 LEFT JOIN RgMsMaster m ON m.RgSysNo = t.RgSysNo AND m.Seq = t.Seq LEFT JOIN RgMsDealer d ON d.DealerNo = m.DealerNo
 LEFT JOIN RgMsGroup g ON g.GrpSysNo = m.GrpSysNo LEFT JOIN RgMsDevice v ON v.DeviceNo = m.DeviceNo
 WHERE (@DealerNo = 0 OR m.DealerNo = @DealerNo) AND (@GrpSysNo = 0 OR m.GrpSysNo = @GrpSysNo) AND (@DeviceNo = 0 OR m.DeviceNo = @DeviceNo)
 ORDER BY t.DelivedDay, t.RgSysNo, t.ExpYmd, t.LotNo
END
GO
-- Bottles of a reagent up to @StateFlg (0 in stock, 1 in use): in stock first, earliest expiry first
CREATE PROCEDURE [dbo].[Rg_DaUsedSel] @RgSysNo varchar(6), @StateFlg tinyint AS
BEGIN
 SET NOCOUNT ON
 SELECT u.RgCtrlNoDtl, u.StateFlg, r.RgSysNo AS 管理ID, SUBSTRING(u.RgCtrlNoDtl, 15, 2) AS 包装, CASE WHEN r.StockedNo > 1 THEN RIGHT(u.RgCtrlNoDtl, 2) ELSE '' END AS 使用,
  m.RgName AS 試薬名称, r.DelivedDay AS 入庫日, r.ExpYmd AS 使用期限, r.LotNo, u.UseSta AS 使用開始, u.UseEnd AS 使用終了, r.ShipCom AS コメント
 FROM RgDaUsed u JOIN RgDaReagent r ON r.RgCtrlNo = u.RgCtrlNo LEFT JOIN RgMsMaster m ON m.RgSysNo = r.RgSysNo AND m.Seq = r.Seq
 WHERE r.RgSysNo = @RgSysNo AND u.StateFlg <= @StateFlg AND ISNULL(r.DelFlg, '') <> 'D'
 ORDER BY u.StateFlg, r.ExpYmd, u.RgCtrlNoDtl
END
GO
-- Edits a bottle's use: @UpdTyp 0 ends an in-use bottle (StateFlg, UseEnd), 1 rewrites state, dates and end state; 1 done, -1 not found
CREATE PROCEDURE [dbo].[Rg_DaUsedUpd] @RgCtrlNoDtl varchar(18), @UpdTyp tinyint, @StateFlg tinyint, @UseSta varchar(8) = '', @UseEnd varchar(8) = '', @EndState tinyint = 0, @ErrComCod varchar(10) = '', @UpM varchar(10) = '' AS
BEGIN
 SET NOCOUNT ON
 UPDATE RgDaUsed SET StateFlg = @StateFlg, UseSta = CASE WHEN @UpdTyp = 1 THEN @UseSta ELSE UseSta END, UseEnd = @UseEnd, EndState = @EndState, ErrComCod = @ErrComCod,
  UpM = @UpM, UppDate = CONVERT(char(23), GETDATE(), 121)
 WHERE RgCtrlNoDtl = @RgCtrlNoDtl AND (@UpdTyp = 1 OR StateFlg = 1)
 RETURN CASE WHEN @@ROWCOUNT > 0 THEN 1 ELSE -1 END
END
GO
-- Issues a bottle in stock (StateFlg 1, UseSta = 出庫日); @ShipFlg '1' first ends the reagent's bottles in use; 1 done, -1 not in stock
CREATE PROCEDURE [dbo].[Rg_ShuKoCtrlNoDtl] @RgCtrlNoDtl varchar(18), @ShipYmd varchar(8), @ShipCom varchar(40), @ShipFlg varchar(1), @UpM varchar(10) AS
BEGIN
 SET NOCOUNT ON
 IF NOT EXISTS (SELECT * FROM RgDaUsed WHERE RgCtrlNoDtl = @RgCtrlNoDtl AND StateFlg = 0) RETURN -1
 IF @ShipFlg = '1'
  UPDATE RgDaUsed SET StateFlg = 9, UseEnd = @ShipYmd, UpM = @UpM, UppDate = CONVERT(char(23), GETDATE(), 121)
  WHERE StateFlg = 1 AND SUBSTRING(RgCtrlNoDtl, 9, 6) = SUBSTRING(@RgCtrlNoDtl, 9, 6)
 UPDATE RgDaUsed SET StateFlg = 1, UseSta = @ShipYmd, UseEnd = '', EndState = 0, ErrComCod = '', UpM = @UpM, UppDate = CONVERT(char(23), GETDATE(), 121) WHERE RgCtrlNoDtl = @RgCtrlNoDtl
 UPDATE RgDaReagent SET ShipYmd = @ShipYmd, ShipCom = @ShipCom, UpM = @UpM, UppDate = CONVERT(char(23), GETDATE(), 121) WHERE RgCtrlNo = LEFT(@RgCtrlNoDtl, 16)
 RETURN 1
END
GO
-- Issues a bottle in stock and ends its use the same day (輸血製剤); 1 done, -1 not in stock
CREATE PROCEDURE [dbo].[Rg_ShuKoCtrlNoDtlEnd] @RgCtrlNoDtl varchar(18), @ShipYmd varchar(8), @UpM varchar(10) AS
BEGIN
 SET NOCOUNT ON
 UPDATE RgDaUsed SET StateFlg = 9, UseSta = @ShipYmd, UseEnd = @ShipYmd, EndState = 0, ErrComCod = '', UpM = @UpM, UppDate = CONVERT(char(23), GETDATE(), 121)
 WHERE RgCtrlNoDtl = @RgCtrlNoDtl AND StateFlg = 0
 RETURN CASE WHEN @@ROWCOUNT > 0 THEN 1 ELSE -1 END
END
GO
-- Cancels the issue of a bottle in use: back to stock, use dates and end state cleared; 1 done, -1 not in use
CREATE PROCEDURE [dbo].[Rg_ShuKoDelCtrlNoDtl] @RgCtrlNoDtl varchar(18), @ShipYmd varchar(8), @UpM varchar(10) AS
BEGIN
 SET NOCOUNT ON
 UPDATE RgDaUsed SET StateFlg = 0, UseSta = '', UseEnd = '', EndState = 0, ErrComCod = '', UpM = @UpM, UppDate = CONVERT(char(23), GETDATE(), 121)
 WHERE RgCtrlNoDtl = @RgCtrlNoDtl AND StateFlg = 1
 RETURN CASE WHEN @@ROWCOUNT > 0 THEN 1 ELSE -1 END
END
GO
-- Changes the issuing comment of an entry; 1 done, -1 not found
CREATE PROCEDURE [dbo].[Rg_DaReagentShipComUpd] @RgCtrlNo varchar(16), @ShipCom varchar(40), @UpM varchar(10) AS
BEGIN
 SET NOCOUNT ON
 UPDATE RgDaReagent SET ShipCom = @ShipCom, UpM = @UpM, UppDate = CONVERT(char(23), GETDATE(), 121) WHERE RgCtrlNo = @RgCtrlNo
 RETURN CASE WHEN @@ROWCOUNT > 0 THEN 1 ELSE -1 END
END
GO
-- Bottles issued (出庫日 = UseSta) in a period (出庫処理 of one day); @JyoKyoFlg < 0 gives the columns without rows; 残在庫 = packages in stock
CREATE PROCEDURE [dbo].[Rg_DaReagentShuKoDay] @StaOrderYmd varchar(8), @EndOrderYmd varchar(8), @DealerNo int = 0, @GrpSysNo int = 0, @DeviceNo int = 0, @JyoKyoFlg int = 0 AS
BEGIN
 SET NOCOUNT ON
 SELECT u.UseSta AS 出庫日, r.RgSysNo AS 管理ID, SUBSTRING(u.RgCtrlNoDtl, 15, 2) AS 包装, CASE WHEN r.StockedNo > 1 THEN RIGHT(u.RgCtrlNoDtl, 2) ELSE '' END AS 使用,
  m.RgName AS 試薬名称, r.DelivedDay AS 入庫日, r.ExpYmd AS 使用期限, r.LotNo, u.UseSta AS 使用開始, u.UseEnd AS 使用終了,
  (SELECT COUNT(*) FROM RgDaReagent r2 WHERE r2.RgSysNo = r.RgSysNo AND EXISTS (SELECT * FROM RgDaUsed u2 WHERE u2.RgCtrlNo = r2.RgCtrlNo AND u2.StateFlg = 0)) AS 残在庫,
  r.ShipCom AS コメント, u.RgCtrlNoDtl, m.OrderSet,
  CASE WHEN u.StateFlg = 1 THEN '使用中' WHEN u.ErrComCod = '1' THEN '期限切れ' WHEN u.ErrComCod = '2' THEN '劣化' WHEN u.ErrComCod = '3' THEN '破損' ELSE '正常終了' END AS 出庫状態,
  d.DealerName AS 業者, g.GrpName AS 分類, v.DeviceName AS 使用機器, r.Seq, m.RgRya AS 試薬略称, m.StdVol AS 規格容量, m.ItemNo AS 品番
 FROM RgDaUsed u JOIN RgDaReagent r ON r.RgCtrlNo = u.RgCtrlNo LEFT JOIN RgMsMaster m ON m.RgSysNo = r.RgSysNo AND m.Seq = r.Seq
  LEFT JOIN RgMsDealer d ON d.DealerNo = m.DealerNo LEFT JOIN RgMsGroup g ON g.GrpSysNo = m.GrpSysNo LEFT JOIN RgMsDevice v ON v.DeviceNo = m.DeviceNo
 WHERE u.StateFlg <> 0 AND u.UseSta BETWEEN @StaOrderYmd AND @EndOrderYmd AND @JyoKyoFlg >= 0 AND ISNULL(r.DelFlg, '') <> 'D'
  AND (@DealerNo = 0 OR m.DealerNo = @DealerNo) AND (@GrpSysNo = 0 OR m.GrpSysNo = @GrpSysNo) AND (@DeviceNo = 0 OR m.DeviceNo = @DeviceNo)
 ORDER BY u.UseSta, u.RgCtrlNoDtl
END
GO
-- Bottles issued in a period (出庫一覧), same columns as Rg_DaReagentShuKoDay
CREATE PROCEDURE [dbo].[Rg_DaReagentShuKo] @StaOrderYmd varchar(8), @EndOrderYmd varchar(8), @DealerNo int = 0, @GrpSysNo int = 0, @DeviceNo int = 0, @JyoKyoFlg int = 0 AS
BEGIN
 SET NOCOUNT ON
 SELECT u.UseSta AS 出庫日, r.RgSysNo AS 管理ID, SUBSTRING(u.RgCtrlNoDtl, 15, 2) AS 包装, CASE WHEN r.StockedNo > 1 THEN RIGHT(u.RgCtrlNoDtl, 2) ELSE '' END AS 使用,
  m.RgName AS 試薬名称, r.DelivedDay AS 入庫日, r.ExpYmd AS 使用期限, r.LotNo, u.UseSta AS 使用開始, u.UseEnd AS 使用終了,
  (SELECT COUNT(*) FROM RgDaReagent r2 WHERE r2.RgSysNo = r.RgSysNo AND EXISTS (SELECT * FROM RgDaUsed u2 WHERE u2.RgCtrlNo = r2.RgCtrlNo AND u2.StateFlg = 0)) AS 残在庫,
  r.ShipCom AS コメント, u.RgCtrlNoDtl, m.OrderSet,
  CASE WHEN u.StateFlg = 1 THEN '使用中' WHEN u.ErrComCod = '1' THEN '期限切れ' WHEN u.ErrComCod = '2' THEN '劣化' WHEN u.ErrComCod = '3' THEN '破損' ELSE '正常終了' END AS 出庫状態,
  d.DealerName AS 業者, g.GrpName AS 分類, v.DeviceName AS 使用機器, r.Seq, m.RgRya AS 試薬略称, m.StdVol AS 規格容量, m.ItemNo AS 品番
 FROM RgDaUsed u JOIN RgDaReagent r ON r.RgCtrlNo = u.RgCtrlNo LEFT JOIN RgMsMaster m ON m.RgSysNo = r.RgSysNo AND m.Seq = r.Seq
  LEFT JOIN RgMsDealer d ON d.DealerNo = m.DealerNo LEFT JOIN RgMsGroup g ON g.GrpSysNo = m.GrpSysNo LEFT JOIN RgMsDevice v ON v.DeviceNo = m.DeviceNo
 WHERE u.StateFlg <> 0 AND u.UseSta BETWEEN @StaOrderYmd AND @EndOrderYmd AND @JyoKyoFlg >= 0 AND ISNULL(r.DelFlg, '') <> 'D'
  AND (@DealerNo = 0 OR m.DealerNo = @DealerNo) AND (@GrpSysNo = 0 OR m.GrpSysNo = @GrpSysNo) AND (@DeviceNo = 0 OR m.DeviceNo = @DeviceNo)
 ORDER BY u.UseSta, u.RgCtrlNoDtl
END
GO
-- Stocktaking per reagent and Seq over a period, in packages: a package is in stock on a day while one of its bottles is not yet issued
CREATE PROCEDURE [dbo].[Rg_DaReagenStock] @StaOrderYmd varchar(8), @EndOrderYmd varchar(8), @DealerNo int = 0, @GrpSysNo int = 0, @DeviceNo int = 0, @JyoKyoFlg int = 0 AS
BEGIN
 SET NOCOUNT ON
 SELECT t.RgSysNo AS 管理ID, t.Seq AS SEQ, m.RgName AS 試薬名称, m.StdVol AS 規格容量, m.ItemNo AS 品番, t.A AS 元在庫, t.B AS 入庫数, t.A + t.B - t.C AS 出庫数, t.C AS 現在庫,
  d.DealerName AS 業者, g.GrpName AS 分類, v.DeviceName AS 使用機器, m.RgRya AS 試薬略称, t.B * ISNULL(m.Price, 0) AS 購入額, t.C * ISNULL(m.Price, 0) AS 在庫額
 FROM (SELECT e.RgSysNo, e.Seq, SUM(CASE WHEN e.DelivedDay < @StaOrderYmd AND e.InS > 0 THEN 1 ELSE 0 END) AS A,
   SUM(CASE WHEN e.DelivedDay >= @StaOrderYmd THEN 1 ELSE 0 END) AS B, SUM(CASE WHEN e.InE > 0 THEN 1 ELSE 0 END) AS C
  FROM (SELECT r.RgSysNo, r.Seq, r.DelivedDay,
    (SELECT COUNT(*) FROM RgDaUsed u WHERE u.RgCtrlNo = r.RgCtrlNo AND (u.StateFlg = 0 OR u.UseSta >= @StaOrderYmd)) AS InS,
    (SELECT COUNT(*) FROM RgDaUsed u WHERE u.RgCtrlNo = r.RgCtrlNo AND (u.StateFlg = 0 OR u.UseSta > @EndOrderYmd)) AS InE
   FROM RgDaReagent r WHERE ISNULL(r.DelFlg, '') <> 'D' AND r.DelivedDay <= @EndOrderYmd) e
  GROUP BY e.RgSysNo, e.Seq) t
 LEFT JOIN RgMsMaster m ON m.RgSysNo = t.RgSysNo AND m.Seq = t.Seq LEFT JOIN RgMsDealer d ON d.DealerNo = m.DealerNo
 LEFT JOIN RgMsGroup g ON g.GrpSysNo = m.GrpSysNo LEFT JOIN RgMsDevice v ON v.DeviceNo = m.DeviceNo
 WHERE t.A + t.B + t.C > 0 AND (@DealerNo = 0 OR m.DealerNo = @DealerNo) AND (@GrpSysNo = 0 OR m.GrpSysNo = @GrpSysNo) AND (@DeviceNo = 0 OR m.DeviceNo = @DeviceNo)
 ORDER BY t.RgSysNo, t.Seq
END
GO
-- Current stock grouped by reagent, receiving day, expiry and lot: 在庫数 packages, 内訳 bottles
CREATE PROCEDURE [dbo].[Rg_DaReagentZaiko] @DealerNo int = 0, @GrpSysNo int = 0, @DeviceNo int = 0, @JyoKyoFlg int = 0 AS
BEGIN
 SET NOCOUNT ON
 SELECT t.RgSysNo AS 管理ID, m.RgName AS 試薬名称, t.DelivedDay AS 入庫日, t.ExpYmd AS 使用期限, t.LotNo, t.N AS 入庫数, t.N - t.P AS 出庫数, t.P AS 在庫数, t.Z AS 内訳,
  d.DealerName AS 業者, g.GrpName AS 分類, v.DeviceName AS 使用機器, t.Seq, m.RgRya AS 試薬略称, m.StdVol AS 規格容量, m.ItemNo AS 品番
 FROM (SELECT e.RgSysNo, e.Seq, e.DelivedDay, e.ExpYmd, e.LotNo, COUNT(*) AS N, SUM(CASE WHEN e.Z > 0 THEN 1 ELSE 0 END) AS P, SUM(e.Z) AS Z
  FROM (SELECT r.RgSysNo, r.Seq, r.DelivedDay, r.ExpYmd, r.LotNo, (SELECT COUNT(*) FROM RgDaUsed u WHERE u.RgCtrlNo = r.RgCtrlNo AND u.StateFlg = 0) AS Z
   FROM RgDaReagent r WHERE ISNULL(r.DelFlg, '') <> 'D') e
  GROUP BY e.RgSysNo, e.Seq, e.DelivedDay, e.ExpYmd, e.LotNo) t
 LEFT JOIN RgMsMaster m ON m.RgSysNo = t.RgSysNo AND m.Seq = t.Seq LEFT JOIN RgMsDealer d ON d.DealerNo = m.DealerNo
 LEFT JOIN RgMsGroup g ON g.GrpSysNo = m.GrpSysNo LEFT JOIN RgMsDevice v ON v.DeviceNo = m.DeviceNo
 WHERE t.Z > 0 AND (@DealerNo = 0 OR m.DealerNo = @DealerNo) AND (@GrpSysNo = 0 OR m.GrpSysNo = @GrpSysNo) AND (@DeviceNo = 0 OR m.DeviceNo = @DeviceNo)
 ORDER BY t.RgSysNo, t.ExpYmd, t.DelivedDay, t.LotNo
END
GO
-- Stock expiring in a period (@JyoKyoFlg 1: by expiry, else by receiving day), grouped as Rg_DaReagentZaiko; 状況 期限切れ or 残1ヶ月
CREATE PROCEDURE [dbo].[Rg_DaReagentExpOut] @StaOrderYmd varchar(8), @EndOrderYmd varchar(8), @DealerNo int = 0, @GrpSysNo int = 0, @DeviceNo int = 0, @JyoKyoFlg int = 1 AS
BEGIN
 SET NOCOUNT ON
 SELECT t.DelivedDay AS 入庫日, t.RgSysNo AS 管理ID, m.RgName AS 試薬名称, t.ExpYmd AS 使用期限,
  CASE WHEN t.ExpYmd < CONVERT(char(8), GETDATE(), 112) THEN '期限切れ' WHEN t.ExpYmd <= CONVERT(char(8), DATEADD(month, 1, GETDATE()), 112) THEN '残1ヶ月' ELSE '' END AS 状況,
  t.LotNo, t.N AS 入庫数, t.P AS 在庫数, t.Z AS 内訳, d.DealerName AS 業者, g.GrpName AS 分類, v.DeviceName AS 使用機器, t.Seq, m.RgRya AS 試薬略称, m.StdVol AS 規格容量, m.ItemNo AS 品番
 FROM (SELECT e.RgSysNo, e.Seq, e.DelivedDay, e.ExpYmd, e.LotNo, COUNT(*) AS N, SUM(CASE WHEN e.Z > 0 THEN 1 ELSE 0 END) AS P, SUM(e.Z) AS Z
  FROM (SELECT r.RgSysNo, r.Seq, r.DelivedDay, r.ExpYmd, r.LotNo, (SELECT COUNT(*) FROM RgDaUsed u WHERE u.RgCtrlNo = r.RgCtrlNo AND u.StateFlg = 0) AS Z
   FROM RgDaReagent r WHERE ISNULL(r.DelFlg, '') <> 'D' AND (CASE WHEN @JyoKyoFlg = 1 THEN r.ExpYmd ELSE r.DelivedDay END) BETWEEN @StaOrderYmd AND @EndOrderYmd) e
  GROUP BY e.RgSysNo, e.Seq, e.DelivedDay, e.ExpYmd, e.LotNo) t
 LEFT JOIN RgMsMaster m ON m.RgSysNo = t.RgSysNo AND m.Seq = t.Seq LEFT JOIN RgMsDealer d ON d.DealerNo = m.DealerNo
 LEFT JOIN RgMsGroup g ON g.GrpSysNo = m.GrpSysNo LEFT JOIN RgMsDevice v ON v.DeviceNo = m.DeviceNo
 WHERE t.Z > 0 AND (@DealerNo = 0 OR m.DealerNo = @DealerNo) AND (@GrpSysNo = 0 OR m.GrpSysNo = @GrpSysNo) AND (@DeviceNo = 0 OR m.DeviceNo = @DeviceNo)
 ORDER BY t.ExpYmd, t.RgSysNo, t.LotNo
END
GO
-- Received in a period by lot: 入庫数, 出庫数 and 在庫数 in packages, 内訳 bottles in stock
CREATE PROCEDURE [dbo].[Rg_DaReagentLotNo] @StaOrderYmd varchar(8), @EndOrderYmd varchar(8), @DealerNo int = 0, @GrpSysNo int = 0, @DeviceNo int = 0, @JyoKyoFlg int = 0 AS
BEGIN
 SET NOCOUNT ON
 SELECT t.RgSysNo AS 管理ID, m.RgName AS 試薬名称, t.DelivedDay AS 入庫日, t.ExpYmd AS 使用期限, t.LotNo, t.N AS 入庫数, t.N - t.P AS 出庫数, t.P AS 在庫数, t.Z AS 内訳,
  d.DealerName AS 業者, g.GrpName AS 分類, v.DeviceName AS 使用機器, t.Seq, m.RgRya AS 試薬略称, m.StdVol AS 規格容量, m.ItemNo AS 品番
 FROM (SELECT e.RgSysNo, e.Seq, e.DelivedDay, e.ExpYmd, e.LotNo, COUNT(*) AS N, SUM(CASE WHEN e.Z > 0 THEN 1 ELSE 0 END) AS P, SUM(e.Z) AS Z
  FROM (SELECT r.RgSysNo, r.Seq, r.DelivedDay, r.ExpYmd, r.LotNo, (SELECT COUNT(*) FROM RgDaUsed u WHERE u.RgCtrlNo = r.RgCtrlNo AND u.StateFlg = 0) AS Z
   FROM RgDaReagent r WHERE ISNULL(r.DelFlg, '') <> 'D' AND r.DelivedDay BETWEEN @StaOrderYmd AND @EndOrderYmd) e
  GROUP BY e.RgSysNo, e.Seq, e.DelivedDay, e.ExpYmd, e.LotNo) t
 LEFT JOIN RgMsMaster m ON m.RgSysNo = t.RgSysNo AND m.Seq = t.Seq LEFT JOIN RgMsDealer d ON d.DealerNo = m.DealerNo
 LEFT JOIN RgMsGroup g ON g.GrpSysNo = m.GrpSysNo LEFT JOIN RgMsDevice v ON v.DeviceNo = m.DeviceNo
 WHERE (@DealerNo = 0 OR m.DealerNo = @DealerNo) AND (@GrpSysNo = 0 OR m.GrpSysNo = @GrpSysNo) AND (@DeviceNo = 0 OR m.DeviceNo = @DeviceNo)
 ORDER BY t.RgSysNo, t.LotNo, t.DelivedDay
END
GO
-- Current master list: the highest Seq of each 管理ID with names and barcode settings
CREATE PROCEDURE [dbo].[Rg_MasterLst] AS
BEGIN
 SET NOCOUNT ON
 SELECT m.RgSysNo AS 試薬管理ID, m.Seq, m.RgName AS 試薬名称, m.RgRya AS 試薬略称, d.DealerName AS 業者名, g.GrpName AS 分類名, k.MakerName AS メーカー名,
  m.ItemNo AS 品番, m.StdVol AS 規格容量, m.OrderCnt AS 注文個数, m.OrderSet AS 発注目安, ISNULL(m.BarCodOut, 0) AS ラベル枚数, m.RgCod AS 商品コード,
  m.BarCodTyp, m.CodSta, m.CodEnd, m.ExpSta, m.ExpEnd, m.ExpTyp, m.LotSta, m.LotEnd, m.DealerNo, m.GrpSysNo, m.DeviceNo, m.DelFlg
 FROM RgMsMaster m LEFT JOIN RgMsDealer d ON d.DealerNo = m.DealerNo LEFT JOIN RgMsGroup g ON g.GrpSysNo = m.GrpSysNo LEFT JOIN RgMsMaker k ON k.MakerSysNo = m.MakerSysNo
 WHERE NOT EXISTS (SELECT * FROM RgMsMaster x WHERE x.RgSysNo = m.RgSysNo AND x.Seq > m.Seq)
 ORDER BY m.RgSysNo
END
GO
-- Current masters with stock in packages; @CntSel 2: only those below 発注目安 (OrderSet) and not on an undelivered order (要発注)
CREATE PROCEDURE [dbo].[Rg_MasterCount] @CntSel int = 0 AS
BEGIN
 SET NOCOUNT ON
 SELECT t.RgSysNo AS 管理ID, t.RgName AS 試薬名称, t.DealerName AS 業者, t.StdVol AS 規格容量, t.OrderSet AS 発注目安, t.Zan AS 在庫数, t.Seq, t.GrpName AS 分類, t.DeviceName AS 使用機器
 FROM (SELECT m.RgSysNo, m.Seq, m.RgName, d.DealerName, m.StdVol, ISNULL(m.OrderSet, 0) AS OrderSet, g.GrpName, v.DeviceName,
   (SELECT COUNT(*) FROM RgDaReagent r WHERE r.RgSysNo = m.RgSysNo AND EXISTS (SELECT * FROM RgDaUsed u WHERE u.RgCtrlNo = r.RgCtrlNo AND u.StateFlg = 0)) AS Zan
  FROM RgMsMaster m LEFT JOIN RgMsDealer d ON d.DealerNo = m.DealerNo LEFT JOIN RgMsGroup g ON g.GrpSysNo = m.GrpSysNo LEFT JOIN RgMsDevice v ON v.DeviceNo = m.DeviceNo
  WHERE ISNULL(m.DelFlg, '') <> 'D' AND NOT EXISTS (SELECT * FROM RgMsMaster x WHERE x.RgSysNo = m.RgSysNo AND x.Seq > m.Seq)) t
 WHERE @CntSel <> 2 OR (t.OrderSet > 0 AND t.Zan < t.OrderSet
  AND NOT EXISTS (SELECT * FROM RgDaOrder o WHERE o.RgSysNo = t.RgSysNo AND ISNULL(o.DelivedFlg, 0) = 0 AND ISNULL(o.DelFlg, '') <> 'D'))
 ORDER BY t.RgSysNo
END
GO
-- Writes one log row keyed by the time (yyyy-mm-dd hh:mi:ss.mmm) and a number within it
CREATE PROCEDURE [dbo].[Rg_DaLogAdd] @TblName varchar(20), @Kbn varchar(3), @LogDatWk text AS
BEGIN
 SET NOCOUNT ON
 DECLARE @D varchar(23), @S int
 SET @D = CONVERT(char(23), GETDATE(), 121)
 SELECT @S = ISNULL(MAX(Seq), 0) + 1 FROM RgDaLog WHERE LogDate = @D
 INSERT INTO RgDaLog (LogDate, Seq, TblName, Kbn, LogDat) VALUES (@D, @S, @TblName, @Kbn, @LogDatWk)
 RETURN 1
END
GO
-- Purges log rows older than three months (the log screen reaches three months back)
CREATE PROCEDURE [dbo].[Rg_DaLogDel] AS
BEGIN
 SET NOCOUNT ON
 DELETE FROM RgDaLog WHERE LogDate < CONVERT(char(10), DATEADD(month, -3, GETDATE()), 23)
 RETURN 1
END
GO
-- Log rows of a time range for one 'TN' table code ('00' all)
CREATE PROCEDURE [dbo].[Rg_DaLogDsp] @StaDateWk varchar(23), @EndDateWk varchar(23), @TblNo varchar(2) = '00' AS
BEGIN
 SET NOCOUNT ON
 SELECT LogDate AS 日時, TblName AS テーブル, Kbn AS 区分, LogDat AS 処理内容 FROM RgDaLog
 WHERE LogDate BETWEEN @StaDateWk AND @EndDateWk
  AND (@TblNo = '00' OR TblName IN (SELECT KanRiDat1 FROM RgMsSysCod WHERE SysShuCod = 'TN' AND SysKanCod = @TblNo))
 ORDER BY LogDate, Seq
END
GO
-- Empties a table (sample clearing, copying masters to the second database)
CREATE PROCEDURE [dbo].[Rg_TRUNCATE_Tbl] @Tbl varchar(30) AS
BEGIN
 SET NOCOUNT ON
 EXEC ('TRUNCATE TABLE ' + @Tbl)
END
GO
