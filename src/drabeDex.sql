-- drabeDex database (SQL Server, T-SQL). Batches are separated by GO.
-- The tables the screens and data calls use, then the lookup rows that no screen of this
-- program enters: vehicle types and models, branches, accessories, employees, forklift types,
-- hire contracts and stock items.

CREATE TABLE [VehicleType] (
    [VehicleTypeID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [VehicleTypeName] varchar(50) NULL
)
GO

CREATE TABLE [Vehicle] (
    [VehicleID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ManufactureID] int NULL,
    [VehicleTypeID] int NOT NULL,
    [VehicleName] varchar(50) NOT NULL,
    [Description] text NULL,
    [Deposit] money NULL,
    [DailyHireCharge] money NULL,
    [8HoursHireCharge] money NULL,
    [MonthHireCharge] money NULL,
    [PictureFileName] varchar(200) NULL,
    [CCLX] varchar(50) NULL,
    [MoID] varchar(50) NULL,
    [QDFS] varchar(50) NULL,
    [ZiZhong] varchar(50) NULL,
    [ZWS] varchar(50) NULL,
    [ZWBJ] varchar(50) NULL,
    [CSZG] varchar(50) NULL,
    [QiSGD] varchar(50) NULL,
    [ZongKuan] varchar(50) NULL,
    [QL] varchar(50) NULL,
    [HL] varchar(50) NULL
)
GO

CREATE TABLE [VehicleItem] (
    [VehicleItemID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [VehicleID] int NULL,
    [SerialNumber] varchar(50) NULL,
    [DatePurchased] smalldatetime NULL,
    [PurchasePrice] money NULL,
    [Status] varchar(50) NULL,
    [MoID] varchar(50) NULL,
    [BodyID] varchar(50) NULL,
    [Descri] text NULL,
    [RShopName] varchar(50) NULL,
    [EmployeeName] varchar(50) NULL,
    [BeiJian] varchar(50) NULL,
    [BS] float NULL,
    [XBYS] float NULL,
    [NSSJ] smalldatetime NULL,
    [ZWS] varchar(50) NULL,
    [ZiZhong] varchar(50) NULL,
    [QiSGD] varchar(50) NULL,
    [ZWBJ] varchar(50) NULL,
    [CSZG] varchar(50) NULL,
    [ZongKuan] varchar(50) NULL,
    [QDFS] varchar(50) NULL,
    [SHUJU] varchar(50) NULL,
    [DCXH] varchar(50) NULL,
    [QL] varchar(50) NULL,
    [HL] varchar(50) NULL,
    [MJXS] varchar(50) NULL,
    [TSGN] varchar(50) NULL,
    [CDJ] varchar(50) NULL,
    [CCLX] varchar(50) NULL,
    [Color] varchar(50) NULL,
    [CS] varchar(50) NULL,
    [Status1] varchar(50) NULL,
    [ZQC] varchar(50) NULL
)
GO

CREATE TABLE [RShop] (
    [RShopID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [RShopName] varchar(50) NULL
)
GO

CREATE TABLE [SHUJU] (
    [SHUJUID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [MC] varchar(50) NULL
)
GO

CREATE TABLE [Employee] (
    [EmployeeID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [EmployeeName] varchar(50) NULL
)
GO

CREATE TABLE [CCLX] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [MC] varchar(50) NULL
)
GO

CREATE TABLE [OtherFee] (
    [OtherFeeID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [OtherFeeName] varchar(50) NULL,
    [VehicleItemID] varchar(50) NULL,
    [EmployeeName] varchar(50) NULL,
    [DatePut] smalldatetime NULL,
    [Fee] money NULL,
    [Descr] text NULL,
    [BH] varchar(50) NULL
)
GO

CREATE TABLE [YZHS] (
    [YZHSID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [VehicleItemID] varchar(50) NULL,
    [DatePut] smalldatetime NULL,
    [WXF] money NULL,
    [BYF] money NULL,
    [LTF] money NULL,
    [YSF] money NULL,
    [QTF] money NULL,
    [ZJF] money NULL,
    [BH] varchar(50) NULL
)
GO

CREATE TABLE [Hire] (
    [HireID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] varchar(50) NULL,
    [ZuJin] money NULL
)
GO

CREATE TABLE [HireNR] (
    [HireNRID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [SerialNumber] varchar(50) NULL,
    [VehicleTypeName] varchar(50) NULL,
    [VehicleName] varchar(50) NULL,
    [ZiZhong] varchar(50) NULL,
    [ZWS] varchar(50) NULL,
    [QiSGD] int NULL,
    [Deposit] money NULL,
    [ZuJin] money NULL,
    [BH] varchar(50) NULL
)
GO

CREATE TABLE [HWXX] (
    [HWXXID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] varchar(50) NULL,
    [CPLX] varchar(50) NULL,
    [CPMC] varchar(50) NULL,
    [GuiG] varchar(50) NULL,
    [TXM] varchar(50) NULL,
    [PP] varchar(50) NULL,
    [JLDW] varchar(50) NULL,
    [Price] money NULL,
    [KCSL] int NULL,
    [CK] varchar(50) NULL
)
GO

CREATE TABLE [CKD] (
    [CKDID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] varchar(50) NULL,
    [RQ] smalldatetime NULL,
    [LX] varchar(50) NULL,
    [CK] varchar(50) NULL,
    [DW] varchar(50) NULL,
    [JBR] varchar(50) NULL,
    [BM] varchar(50) NULL,
    [ZT] varchar(50) NULL,
    [Descr] text NULL
)
GO

CREATE TABLE [CKDNR] (
    [CKDNRID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [DJBH] varchar(50) NULL,
    [BH] varchar(50) NULL,
    [CPMC] varchar(50) NULL,
    [SL] int NULL,
    [Price] money NULL,
    [GuiG] varchar(50) NULL,
    [JLDW] varchar(50) NULL,
    [Descr] text NULL
)
GO

CREATE TABLE [YS] (
    [YSID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [HTBH] varchar(50) NULL,
    [DJBH] varchar(50) NULL,
    [Cus] varchar(50) NULL,
    [Price] money NULL,
    [JE] money NULL,
    [JBR] varchar(50) NULL,
    [RQ] smalldatetime NULL,
    [XM] varchar(50) NULL,
    [YSJE] money NULL,
    [SKDBH] varchar(50) NULL,
    [YSRQ] smalldatetime NULL,
    [ZT] varchar(50) NULL,
    [Descr] text NULL,
    [ZKL] float NULL,
    [SL] int NULL
)
GO

INSERT INTO [VehicleType] ([VehicleTypeName]) VALUES (N'合力');
INSERT INTO [VehicleType] ([VehicleTypeName]) VALUES (N'杭叉');
INSERT INTO [VehicleType] ([VehicleTypeName]) VALUES (N'丰田');
GO

INSERT INTO [Vehicle] ([VehicleTypeID], [VehicleName], [Description], [Deposit], [DailyHireCharge], [8HoursHireCharge], [MonthHireCharge], [CCLX], [MoID], [QDFS], [ZiZhong], [ZWS], [ZWBJ], [CSZG], [QiSGD], [ZongKuan], [QL], [HL])
VALUES (1, N'CPD15', N'1.5吨电动', 2000, 150, 120, 3000, N'电动平衡重', N'坐驾式', N'电动', N'2800', N'1500', N'1900', N'2050', N'3000', N'1080', N'18x7-8', N'15x4.5-8');
INSERT INTO [Vehicle] ([VehicleTypeID], [VehicleName], [Description], [Deposit], [DailyHireCharge], [8HoursHireCharge], [MonthHireCharge], [CCLX], [MoID], [QDFS], [ZiZhong], [ZWS], [ZWBJ], [CSZG], [QiSGD], [ZongKuan], [QL], [HL])
VALUES (1, N'CPCD30', N'3吨内燃', 3000, 200, 160, 4500, N'内燃平衡重', N'坐驾式', N'柴油', N'4300', N'3000', N'2400', N'2100', N'3000', N'1220', N'28x9-15', N'6.5-10');
INSERT INTO [Vehicle] ([VehicleTypeID], [VehicleName], [Description], [Deposit], [DailyHireCharge], [8HoursHireCharge], [MonthHireCharge], [CCLX], [MoID], [QDFS], [ZiZhong], [ZWS], [ZWBJ], [CSZG], [QiSGD], [ZongKuan], [QL], [HL])
VALUES (2, N'CDD16', N'1.6吨堆垛车', 1500, 100, 80, 2000, N'电动堆垛车', N'步行式', N'电动', N'1100', N'1600', N'1450', N'1950', N'3300', N'800', N'210x70', N'80x70');
INSERT INTO [Vehicle] ([VehicleTypeID], [VehicleName], [Description], [Deposit], [DailyHireCharge], [8HoursHireCharge], [MonthHireCharge], [CCLX], [MoID], [QDFS], [ZiZhong], [ZWS], [ZWBJ], [CSZG], [QiSGD], [ZongKuan], [QL], [HL])
VALUES (3, N'8FBN25', N'2.5吨电动', 2500, 180, 140, 3800, N'电动平衡重', N'坐驾式', N'电动', N'4100', N'2500', N'2000', N'2100', N'3000', N'1150', N'21x8-9', N'18x7-8');
GO

INSERT INTO [RShop] ([RShopName]) VALUES (N'总部');
INSERT INTO [RShop] ([RShopName]) VALUES (N'城东网点');
INSERT INTO [RShop] ([RShopName]) VALUES (N'城西网点');
GO

INSERT INTO [SHUJU] ([MC]) VALUES (N'侧移器');
INSERT INTO [SHUJU] ([MC]) VALUES (N'纸卷夹');
INSERT INTO [SHUJU] ([MC]) VALUES (N'软包夹');
GO

INSERT INTO [Employee] ([EmployeeName]) VALUES (N'张伟');
INSERT INTO [Employee] ([EmployeeName]) VALUES (N'李娜');
INSERT INTO [Employee] ([EmployeeName]) VALUES (N'王强');
GO

INSERT INTO [CCLX] ([MC]) VALUES (N'电动平衡重');
INSERT INTO [CCLX] ([MC]) VALUES (N'内燃平衡重');
INSERT INTO [CCLX] ([MC]) VALUES (N'电动堆垛车');
GO

INSERT INTO [Hire] ([BH], [ZuJin]) VALUES (N'HT20261201', 0);
INSERT INTO [Hire] ([BH], [ZuJin]) VALUES (N'HT20261202', 0);
GO

INSERT INTO [HWXX] ([BH], [CPLX], [CPMC], [GuiG], [TXM], [PP], [JLDW], [Price], [KCSL], [CK]) VALUES (N'WP001', N'配件', N'液压油', N'18L', N'6901234567001', N'长城', N'桶', 20, 50, N'总仓');
INSERT INTO [HWXX] ([BH], [CPLX], [CPMC], [GuiG], [TXM], [PP], [JLDW], [Price], [KCSL], [CK]) VALUES (N'WP002', N'配件', N'实心轮胎', N'18x7-8', N'6901234567002', N'正新', N'条', 650, 12, N'总仓');
INSERT INTO [HWXX] ([BH], [CPLX], [CPMC], [GuiG], [TXM], [PP], [JLDW], [Price], [KCSL], [CK]) VALUES (N'FW001', N'服务', N'上门保养', N'次', N'', N'', N'次', 300, 999, N'总仓');
GO
