/*
 * Three private SQL templates that must run in order: create the database, build its schema inside
 * it, then seed it. Each step depends on objects the step before it creates. The schema and seed
 * scripts contain no USE statement, so the connection that runs them must already point at the new
 * database rather than at master. The create command and the schema script both carry a {0}
 * placeholder for the database name, while the seed script has none. The two long scripts contain
 * GO lines, so they must be split into batches before being sent through Microsoft.Data.SqlClient.
 */
using Microsoft.Data.SqlClient;
using System;
using System.Linq;

namespace DbProcesses
{
	public static partial class SqlDbGenerator
	{
		/// <summary>
		/// This is a composite-format template in which {0} becomes the database name, and the
		/// square brackets let a name containing spaces still parse. It must succeed before the two
		/// scripts below run, because every object they create lives inside that database.
		/// </summary>
		private static string SqlScriptTemplate_CreateDbCommand = "CREATE DATABASE [{0}]";
		/// <summary>
		/// The schema is one long script split by GO lines. GO is a client batch separator, not
		/// T-SQL, and SqlClient rejects it, so the text must be cut at each GO; CREATE VIEW,
		/// PROCEDURE and TRIGGER each also need their own batch. Tables come first, then views,
		/// indexes, defaults, keys, procedures and triggers, so every reference already exists when
		/// it is used. Triggers chain: a Qaimeler insert writes hereketler rows, and the hereketler
		/// trigger then files each one into herekettoplam by payment type. For a bonus example,
		/// yekunmebleg 100, bonusodeme 20 and bonusfaiz 5 give girenbonus (100-20)*5/100 = 4. The
		/// closing ALTER DATABASE names the database through the same {0} placeholder.
		/// </summary>
		private static string SqlScriptTemplate_CreateDbSchemaCommand = @"
			/****** Object:  UserDefinedFunction [dbo].[fn_IfExistsColumn]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE FUNCTION [dbo].[fn_IfExistsColumn](@tableName NVARCHAR(MAX), @columnName NVARCHAR(MAX)) RETURNS INT AS BEGIN    DECLARE @result INT    SELECT @result = COUNT(*) FROM sys.columns c    INNER JOIN sys.tables t ON t.object_id = c.object_id AND t.name = @tableName WHERE c.name = @columnName    RETURN @result END
			GO
			/****** Object:  Table [dbo].[ambarlar]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[ambarlar](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[kodu] [nvarchar](50) NULL,
				[ambarad] [nvarchar](50) NULL,
				[qeydler] [nvarchar](150) NULL,
				[nomre] [int] NULL CONSTRAINT [DF_ambarlar_nomre]  DEFAULT ((1)),
			 CONSTRAINT [PK_ambarlar] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[Ayar]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[Ayar](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[stokkod] [nvarchar](50) NULL,
				[ean13] [nvarchar](50) NULL,
				[ean8] [nvarchar](50) NULL,
				[kgdepartament] [numeric](18, 0) NULL,
				[eddepartament] [numeric](18, 0) NULL,
				[sabitedv] [numeric](18, 0) NULL,
				[plu] [numeric](18, 0) NULL,
				[alisno] [numeric](18, 0) NULL,
				[alisqaytar] [numeric](18, 0) NULL,
				[satisno] [numeric](18, 0) NULL,
				[satisqaytar] [numeric](18, 0) NULL,
				[medaxilno] [numeric](18, 0) NULL,
				[mexaricno] [numeric](18, 0) NULL,
				[carikodno] [numeric](18, 0) NULL,
				[perakendetoplama] [bit] NULL,
				[bitenmehsul] [bit] NULL,
				[miqdarqaliq] [bit] NULL,
				[perakendeqebzno] [numeric](18, 0) NULL,
				[celdsatis] [numeric](18, 0) NULL,
				[celdsatisqaytar] [numeric](18, 0) NULL,
				[perakendebarkod] [nvarchar](100) NULL,
				[ferqliodemeaktiv] [bit] NULL,
				[saticibaslamakod] [numeric](18, 0) NOT NULL DEFAULT ((23900001)),
			 CONSTRAINT [PK_Ayar] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[cariler]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[cariler](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[idqrub] [int] NULL,
				[kodu] [nvarchar](50) NULL,
				[cariad] [nvarchar](150) NULL,
				[adsoyad] [nvarchar](150) NULL,
				[firma] [nvarchar](150) NULL,
				[tel1] [nvarchar](50) NULL,
				[tel2] [nvarchar](50) NULL,
				[email1] [nvarchar](50) NULL,
				[email2] [nvarchar](50) NULL,
				[unvan] [nvarchar](200) NULL,
				[qeydler] [nvarchar](200) NULL,
				[aktiv] [bit] NULL,
				[qeydtarix] [datetime] NULL,
				[istifadeci] [nvarchar](50) NULL,
				[satisqiymet2] [real] NOT NULL DEFAULT ((1)),
			 CONSTRAINT [PK_cariler] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[cariqrublar]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[cariqrublar](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[qrubad] [nvarchar](50) NULL,
			 CONSTRAINT [PK_cariqrublar] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[celdmenu]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[celdmenu](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[idmehsul] [nvarchar](50) NULL,
				[mehsul] [nvarchar](50) NULL,
				[barkod] [nchar](100) NULL,
				[qiymet] [decimal](16, 2) NULL,
			 CONSTRAINT [PK_celdmenu] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[DBUpdateVersion]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[DBUpdateVersion](
				[ID] [int] NOT NULL DEFAULT ((0)),
				[DBversion] [int] NOT NULL DEFAULT ((0)),
			 CONSTRAINT [PK_T1] PRIMARY KEY CLUSTERED 
			(
				[ID] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[Emekdasliq]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[Emekdasliq](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[adsoyad] [nvarchar](max) NULL,
				[tel1] [nvarchar](50) NULL,
				[firma] [nvarchar](50) NULL,
				[tel2] [nvarchar](50) NULL,
				[unvan] [nvarchar](50) NULL,
				[qeydler] [nvarchar](max) NULL,
				[qeydtarix] [datetime] NULL,
			 CONSTRAINT [PK_Emekdasliq] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY] TEXTIMAGE_ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[Gunbasi]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[Gunbasi](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[idkassa] [int] NULL,
				[btarix] [datetime] NULL,
				[bsaat] [datetime] NULL,
				[qeydler] [nvarchar](50) NULL,
				[starix] [datetime] NULL,
				[ssaat] [datetime] NULL,
				[sidistifadeci] [int] NULL,
			 CONSTRAINT [PK_Gunbasi] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[haqqinda]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[haqqinda](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[sirket] [nvarchar](100) NULL,
				[mesul] [nvarchar](100) NULL,
				[tel] [nvarchar](100) NULL,
				[unvan] [nvarchar](100) NULL,
			 CONSTRAINT [PK_haqqinda] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[hereketler]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[hereketler](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[idqaime] [int] NULL,
				[idherekettip] [int] NULL,
				[idkart] [int] NULL,
				[idteyinat] [int] NULL,
				[medaxil] [numeric](16, 3) NULL,
				[mexaric] [numeric](16, 3) NULL,
				[gorunenmebleg] [numeric](16, 3) NULL,
				[idkassa] [int] NULL,
				[idambar] [int] NULL,
				[idcari] [int] NULL,
				[idodeme] [int] NULL,
				[tarix1] [datetime] NULL,
				[tarix2] [date] NULL,
				[saat] [datetime] NULL,
				[nomre] [nvarchar](150) NULL,
				[qaimeno] [nvarchar](150) NULL,
				[qeydler] [nvarchar](250) NULL,
				[idistifadeci] [int] NULL,
				[idmenecer] [nvarchar](50) NULL,
				[idservis] [int] NULL,
			 CONSTRAINT [PK_hereketler_1] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[herekettipler]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[herekettipler](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[herekettip] [nvarchar](100) NULL,
			 CONSTRAINT [PK_herekettipler] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[herekettoplam]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[herekettoplam](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[idhereket] [int] NULL,
				[nagdmedaxil] [numeric](16, 3) NULL,
				[kartmedaxil] [numeric](16, 3) NULL,
				[bonusmedaxil] [numeric](16, 3) NULL,
				[nagdmexaric] [numeric](16, 3) NULL,
				[kartmexaric] [numeric](16, 3) NULL,
				[bonusmexaric] [numeric](16, 3) NULL,
				[iduser] [int] NULL,
				[idkassa] [int] NULL,
				[tarix] [datetime] NULL,
				[saat] [datetime] NULL,
			 CONSTRAINT [PK_herekettoplam] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[istifadeciler]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[istifadeciler](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[istifadeci] [nvarchar](100) NULL,
				[parol] [nvarchar](50) NULL,
				[adsoyad] [nvarchar](100) NULL,
				[qeydtarix] [date] NULL,
				[aktiv] [bit] NULL,
				[pinkod] [nchar](10) NULL,
				[idambar] [int] NULL,
				[idkassa] [int] NULL,
			 CONSTRAINT [PK_istifadeciler] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[Kampanya]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[Kampanya](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[idmehsul] [int] NULL,
				[kodu] [nvarchar](50) NULL,
				[barkodu] [nvarchar](50) NULL,
				[mehsulad] [nvarchar](100) NULL,
				[endfaiz] [decimal](16, 3) NULL,
				[aktiv] [bit] NULL,
				[baslamatarix] [date] NULL,
				[sontarix] [date] NULL,
				[sayi] [decimal](16, 3) NULL,
			 CONSTRAINT [PK_Kampanya] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[Kartbonustipler]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[Kartbonustipler](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[bonustip] [nvarchar](100) NULL,
			 CONSTRAINT [PK_Bonuskarttipler] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[Kartlar]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[Kartlar](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[kartno] [nvarchar](50) NULL,
				[qeydtari] [datetime] NULL,
				[aktiv] [bit] NULL,
				[faiz] [decimal](16, 2) NULL,
				[tel1] [nvarchar](50) NULL,
				[dogumtarix] [datetime] NULL,
				[adsoyad] [nvarchar](150) NULL,
				[ataad] [nvarchar](150) NULL,
				[qeydler] [nvarchar](150) NULL,
			 CONSTRAINT [PK_Kartlar] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[kassalar]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[kassalar](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[kassakod] [nvarchar](50) NULL,
				[kassaad] [nvarchar](50) NULL,
				[qeydler] [nvarchar](200) NULL,
				[kassanomre] [nvarchar](50) NULL,
			 CONSTRAINT [PK_kassalar] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[Katbonushereket]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[Katbonushereket](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[idistifadeci] [int] NULL,
				[idkassa] [int] NULL,
				[idbonustip] [int] NULL,
				[idkart] [int] NULL,
				[idhereket] [int] NULL,
				[tarix] [date] NULL,
				[saat] [datetime] NULL,
				[alisverismebleg] [decimal](16, 3) NULL,
				[girenbonus] [decimal](16, 3) NULL,
				[cixanbonus] [decimal](16, 3) NULL,
			 CONSTRAINT [PK_Katbonushereket] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[malhereket]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[malhereket](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[idservis] [int] NULL,
				[idqaime] [int] NULL,
				[idqaimetipi] [int] NULL,
				[idcari] [int] NULL,
				[idambar] [int] NULL,
				[idmal] [int] NULL,
				[tarix1] [datetime] NULL,
				[tarix2] [datetime] NULL,
				[saat] [datetime] NULL,
				[giren] [numeric](16, 3) NULL,
				[cixan] [numeric](16, 3) NULL,
				[menfetqiymet] [numeric](16, 3) NULL,
				[girenqiymet] [numeric](16, 3) NULL,
				[cixanqiymet] [numeric](16, 3) NULL,
				[endrimsonracixanqiymet] [numeric](16, 3) NULL,
				[satisqiymeti] [numeric](16, 3) NULL,
				[endirimfaiz] [numeric](16, 3) NULL,
				[endirimmebleg] [numeric](16, 3) NULL,
				[edv] [numeric](16, 3) NULL,
				[edvmebleg] [numeric](16, 3) NULL,
				[idistifadeci] [int] NULL,
				[barkod] [nvarchar](50) NULL,
				[miqdar] [numeric](16, 3) NULL,
				[qiymet] [numeric](16, 3) NULL,
				[mehsulad] [nvarchar](150) NULL,
				[nomre] [nvarchar](50) NULL,
				[qeydler] [nvarchar](200) NULL,
				[itemqodetype] [numeric](18, 0) NULL,
				[itemquantytpye] [numeric](18, 0) NULL,
				[idolcu] [int] NULL,
				[silinme] [numeric](16, 3) NULL,
				[idkassasilinme] [numeric](16, 3) NULL,
				[vattype] [numeric](18, 0) NULL,
				[idsatici] [int] NULL,
				[satici] [nvarchar](50) NULL,
				[setirtoplam] [numeric](16, 3) NULL,
				[iadesetirtoplam] [numeric](16, 3) NULL,
				[sayimqaliq] [numeric](16, 3) NULL,
				[icsay] [decimal](16, 3) NULL,
				[kod] [nvarchar](150) NULL,
			 CONSTRAINT [PK_malhereket] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[malherekettip]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[malherekettip](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[malherekettip] [nvarchar](50) NULL,
			 CONSTRAINT [PK_malherekettip] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[Masaqrublar]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[Masaqrublar](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[qrubad] [nvarchar](50) NULL,
			 CONSTRAINT [PK_Masaqrublar] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[mehsul]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[mehsul](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[idtedaukcu] [int] NULL,
				[idolcu] [int] NULL,
				[idqrub] [int] NULL,
				[idkateqoriya] [int] NULL,
				[kod] [nvarchar](50) NULL,
				[mehsul] [nvarchar](200) NULL,
				[barkod] [nvarchar](100) NULL,
				[codetype] [numeric](18, 0) NULL,
				[ref] [nvarchar](50) NULL,
				[aqiymet] [decimal](16, 2) NULL,
				[sqiymet] [decimal](16, 2) NULL,
				[sqiymet2] [decimal](16, 2) NOT NULL,
				[gelir] [decimal](16, 2) NULL,
				[perakendeqiymet] [decimal](16, 2) NULL,
				[faiz] [smallmoney] NULL,
				[qeyd] [nvarchar](200) NULL,
				[qeydtarix] [datetime] NULL,
				[aktiv] [bit] NULL,
				[plu] [int] NULL,
				[edv] [numeric](18, 0) NULL,
				[edvderece] [numeric](18, 0) NULL,
				[edvdaxil] [bit] NULL,
				[marka] [nvarchar](50) NULL,
				[model] [nvarchar](50) NULL,
				[istifadeci] [nvarchar](50) NULL,
				[ilkqaliq] [numeric](18, 3) NULL,
				[icsay] [numeric](18, 3) NULL,
				[foto] [image] NULL,
			 CONSTRAINT [PK_mehsul] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY] TEXTIMAGE_ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[mehsulkateqroiya]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[mehsulkateqroiya](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[kateqoriyad] [nvarchar](200) NULL,
			 CONSTRAINT [PK_mehsulkateqroiya] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[mehsulolcu]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[mehsulolcu](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[olcu] [nvarchar](200) NULL,
				[olcutipi] [numeric](18, 0) NULL,
			 CONSTRAINT [PK_mehsulolcu] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[mehsulqrub]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[mehsulqrub](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[qrubad] [nvarchar](100) NULL,
			 CONSTRAINT [PK_mehsulqrub] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[Menfeet]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[Menfeet](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[idmenfettipi] [int] NULL,
				[idmalhereket] [int] NULL,
				[idmehsul] [int] NULL,
				[tarix] [datetime] NULL,
				[saat] [datetime] NULL,
				[menfetqiymet] [numeric](16, 3) NULL,
				[alinanqiymet] [numeric](16, 3) NULL,
				[satilanqiymet] [numeric](16, 3) NULL,
				[cixanmiqdar] [numeric](16, 3) NULL,
				[girenmiqdar] [numeric](16, 3) NULL,
				[menffet] [numeric](16, 3) NULL,
			 CONSTRAINT [PK_Menfeet] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[Months_Aze]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[Months_Aze](
				[code] [int] NULL,
				[name] [nvarchar](50) NULL
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[odemetipler]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[odemetipler](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[odemetip] [nvarchar](50) NULL,
			 CONSTRAINT [PK_odemetipler] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[Pegozlemebasliq]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[Pegozlemebasliq](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[idcari] [int] NULL,
				[tarix] [datetime] NULL,
				[saat] [datetime] NULL,
				[qeyd] [nvarchar](200) NULL,
				[musteriad] [nvarchar](200) NULL,
			 CONSTRAINT [PK_Pegozlemebasliq] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[Perakendeayar]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[Perakendeayar](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[toplama] [bit] NULL,
			 CONSTRAINT [PK_Perakendeayar] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[Perakendegozleyenmallar]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[Perakendegozleyenmallar](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[idbasliq] [int] NULL,
				[idmal] [int] NULL,
				[qiymet] [decimal](16, 2) NULL,
				[miqdar] [nvarchar](50) NULL,
				[malad] [nvarchar](250) NULL,
				[barkod] [nvarchar](50) NULL,
				[alisqiymet] [decimal](16, 2) NULL,
				[satisqiymet] [decimal](16, 2) NULL,
				[perakendeqiymet] [decimal](16, 2) NULL,
				[edv] [decimal](16, 2) NULL,
				[idolcu] [int] NULL,
				[itemcodetype] [numeric](18, 0) NULL,
				[itemcuantytype] [numeric](18, 0) NULL,
				[icsay] [decimal](16, 3) NULL,
				[idsatici] [int] NULL,
				[satici] [nvarchar](100) NULL,
				[kod] [nvarchar](150) NULL,
				[qaliq] [numeric](16, 3) NULL,
				[vattype] [numeric](16, 3) NULL,
			 CONSTRAINT [PK_Perakendegozleyenmallar] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[Qaimeler]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[Qaimeler](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[idqaimetip] [int] NULL,
				[idqaime] [int] NULL,
				[idcari] [int] NULL,
				[idemekdas] [int] NULL,
				[idistifadeci] [int] NULL,
				[idkassa] [int] NULL,
				[idkart] [int] NULL,
				[idbonustip] [int] NULL,
				[idodenistip] [int] NULL,
				[idambar] [int] NULL,
				[tarix1] [date] NULL,
				[tarix2] [date] NULL,
				[saat] [datetime] NULL,
				[nomre] [nvarchar](50) NULL,
				[qaimeno] [nvarchar](50) NULL,
				[mebleg] [numeric](16, 3) NULL,
				[endirim] [numeric](16, 3) NULL,
				[endirimfaiz] [numeric](16, 3) NULL,
				[edvtoplam] [numeric](16, 3) NULL,
				[yekunmebleg] [numeric](16, 3) NULL,
				[qaimegorunenmenbleg] [numeric](16, 3) NULL,
				[odendi] [numeric](16, 3) NULL,
				[qaytarildi] [numeric](16, 3) NULL,
				[documentid] [nvarchar](50) NULL,
				[documentnumber] [numeric](18, 0) NULL,
				[shiftdocumentnumber] [numeric](18, 0) NULL,
				[shortdocumentid] [nvarchar](250) NULL,
				[nagdodeme] [numeric](16, 3) NULL,
				[kreditodeme] [numeric](16, 3) NULL,
				[bonusodeme] [numeric](16, 3) NULL,
				[qeydler] [nvarchar](255) NULL,
				[barkod] [nvarchar](50) NULL,
				[bonusbarkod] [nvarchar](50) NULL,
				[bonusfaiz] [numeric](16, 3) NULL,
				[fiscalID] [nvarchar](50) NULL,
				[fiscalNum] [nvarchar](50) NULL,
				[rrn] [nvarchar](50) NULL,
				[auth] [nvarchar](50) NULL,
				[card_num] [nvarchar](50) NULL,
				[checkNum] [nvarchar](50) NULL,
			 CONSTRAINT [PK_Qaimeler] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[Qaimetipler]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[Qaimetipler](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[qaimetipi] [nvarchar](100) NULL,
			 CONSTRAINT [PK_Alsattipler] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[Qaimetoplamlar]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[Qaimetoplamlar](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[idqaime] [int] NULL,
				[idistifadeci] [int] NULL,
				[idqaimetip] [int] NULL,
				[idkassa] [int] NULL,
				[tarix] [datetime] NULL,
				[smebleg] [decimal](16, 3) NULL,
				[senmebleg] [decimal](16, 3) NULL,
				[sedvmebleg] [decimal](16, 3) NULL,
				[syekunmebleg] [decimal](16, 3) NULL,
				[ismebleg] [decimal](16, 3) NULL,
				[ienmebleg] [decimal](16, 3) NULL,
				[iyekunmebleg] [decimal](16, 3) NULL,
				[iedvmebleg] [decimal](16, 3) NULL,
			 CONSTRAINT [PK_Qaimetoplamlar] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[Qebznomre]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[Qebznomre](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[qebznomre] [nvarchar](50) NULL,
			 CONSTRAINT [PK_Qebznomre] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[SaleResponseData]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[SaleResponseData](
				[id] [int] NOT NULL,
				[DocumentId] [nvarchar](250) NULL,
				[DocumentNumber] [nvarchar](100) NULL,
				[ShiftDocumentNumber] [nvarchar](100) NULL,
				[ShortDocumentId] [nvarchar](50) NULL,
			 CONSTRAINT [PK_SaleResponseData] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[Saticilar]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[Saticilar](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[saticiadsoyad] [nvarchar](100) NULL,
				[barkod] [nvarchar](100) NULL,
				[aktiv] [bit] NULL CONSTRAINT [DF_Saticilar_aktiv]  DEFAULT ((0)),
				[idmagaza] [int] NULL,
				[qeydtarixi] [datetime] NULL,
			 CONSTRAINT [PK_Saticilar] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[selahiyetler]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[selahiyetler](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[idistifadeci] [int] NULL CONSTRAINT [DF_selahiyetler_idistifadeci]  DEFAULT ((1)),
				[carilerekran] [bit] NULL CONSTRAINT [DF_selahiyetler_carilerekran]  DEFAULT ((1)),
				[mehsulekran] [bit] NULL CONSTRAINT [DF_selahiyetler_mehsulekran]  DEFAULT ((1)),
				[kassaekran] [bit] NULL CONSTRAINT [DF_selahiyetler_kassaekran]  DEFAULT ((1)),
				[psatis] [bit] NULL CONSTRAINT [DF_selahiyetler_psatis]  DEFAULT ((1)),
				[psimtina] [bit] NULL CONSTRAINT [DF_selahiyetler_psimtina]  DEFAULT ((1)),
				[pendirim] [bit] NULL CONSTRAINT [DF_selahiyetler_pendirim]  DEFAULT ((1)),
				[puserler] [bit] NULL CONSTRAINT [DF_selahiyetler_puserler]  DEFAULT ((1)),
				[piade] [bit] NULL CONSTRAINT [DF_selahiyetler_piade]  DEFAULT ((1)),
				[pmiqdardeyis] [bit] NULL CONSTRAINT [DF_selahiyetler_pmiqdardeyis]  DEFAULT ((1)),
				[pqiymetdeyis] [bit] NULL CONSTRAINT [DF_selahiyetler_pqiymetdeyis]  DEFAULT ((1)),
				[pazaltma] [bit] NULL CONSTRAINT [DF_selahiyetler_pazaltma]  DEFAULT ((1)),
				[pcariyesatis] [bit] NULL CONSTRAINT [DF_selahiyetler_pcariyesatis]  DEFAULT ((1)),
				[pkassarapor] [bit] NULL CONSTRAINT [DF_selahiyetler_pkassarapor]  DEFAULT ((1)),
				[pbonusodeme] [bit] NULL CONSTRAINT [DF_selahiyetler_pbonusodeme]  DEFAULT ((1)),
				[nbxreport] [bit] NULL CONSTRAINT [DF_selahiyetler_nbxreport]  DEFAULT ((1)),
				[psparametre] [bit] NULL CONSTRAINT [DF_selahiyetler_psparametre]  DEFAULT ((1)),
				[pqiymetgor] [bit] NULL CONSTRAINT [DF_selahiyetler_pqiymetgor]  DEFAULT ((1)),
				[pqiymetgorqaliq] [bit] NULL CONSTRAINT [DF_selahiyetler_pqiymetgorqaliq]  DEFAULT ((1)),
				[deporaporgorme] [bit] NULL CONSTRAINT [DF_selahiyetler_deporaporgorme]  DEFAULT ((1)),
				[deposatissilme] [bit] NULL CONSTRAINT [DF_selahiyetler_deposatissilme]  DEFAULT ((1)),
				[depoalissilme] [bit] NULL CONSTRAINT [DF_selahiyetler_depoalissilme]  DEFAULT ((1)),
				[depoistifadecigorme] [bit] NULL CONSTRAINT [DF_selahiyetler_depoistifadecigorme]  DEFAULT ((1)),
				[depomiqdarduzelis] [bit] NULL CONSTRAINT [DF_selahiyetler_depomiqdarduzelis]  DEFAULT ((1)),
				[palisqiymet] [bit] NULL CONSTRAINT [DF_selahiyetler_palisqiymet]  DEFAULT ((1)),
				[deposatislargorme] [bit] NOT NULL DEFAULT ((1)),
				[depokassagorme] [bit] NOT NULL DEFAULT ((1)),
				[esassehfe] [bit] NOT NULL DEFAULT ((1)),
				[alislar] [bit] NOT NULL DEFAULT ((1)),
				[cariler] [bit] NOT NULL DEFAULT ((1)),
			 CONSTRAINT [PK_selahiyetler] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[Seriya]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[Seriya](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[idmalhereket] [int] NULL,
				[idmal] [int] NULL,
				[idherekettip] [int] NULL,
				[baslamatarix] [datetime] NULL,
				[bitmetarix] [datetime] NULL,
				[qarantigun] [float] NULL,
				[seriyano] [nvarchar](50) NULL,
			 CONSTRAINT [PK_Seriya] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[Servisisler]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[Servisisler](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[idservis] [int] NULL,
				[isadi] [nvarchar](100) NULL,
				[qiymet] [decimal](16, 2) NULL,
			 CONSTRAINT [PK_Servisisler] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[Servisstatus]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[Servisstatus](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[statusad] [nvarchar](50) NULL
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[Servisxidmet]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[Servisxidmet](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[nomre] [nvarchar](50) NULL,
				[musteri] [nvarchar](250) NULL,
				[tel1] [nvarchar](50) NULL,
				[tel2] [nvarchar](50) NULL,
				[servistipi] [nvarchar](50) NULL,
				[mehsuladi] [nvarchar](150) NULL,
				[serino] [nvarchar](100) NULL,
				[barkod] [nvarchar](100) NULL,
				[qeydler] [nvarchar](600) NULL,
				[qebultarixi] [datetime] NULL,
				[baxacaqusta] [nvarchar](100) NULL,
				[statusu] [int] NULL,
				[teslimtarixi] [datetime] NULL,
				[servisqiymeti] [decimal](16, 2) NULL,
				[qebuleden] [nvarchar](50) NULL,
				[istifadeci] [nvarchar](50) NULL,
				[teslimqeydler] [nvarchar](500) NULL,
				[imtinatarix] [date] NULL,
				[imtinaqeydler] [nvarchar](500) NULL,
			 CONSTRAINT [PK_Servisxidmet] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[Silinmeparol]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[Silinmeparol](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[silparol] [nvarchar](50) NULL,
			 CONSTRAINT [PK_Silinmeparol] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[sirket]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[sirket](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[sirketad] [nvarchar](150) NULL,
				[unvan] [nvarchar](250) NULL,
				[tel1] [nvarchar](50) NULL,
				[tel2] [nvarchar](50) NULL,
				[selahiyetli] [nvarchar](150) NULL,
				[voen] [nvarchar](50) NULL,
			 CONSTRAINT [PK_sirket] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[sonyenileme]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[sonyenileme](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[tarixsaat] [datetime] NULL,
			 CONSTRAINT [PK_sonyenileme] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  Table [dbo].[teyyinatlar]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TABLE [dbo].[teyyinatlar](
				[id] [int] IDENTITY(1,1) NOT NULL,
				[idtipi] [int] NULL,
				[teyinatad] [nvarchar](250) NULL,
				[kodu] [numeric](18, 0) NULL,
				[qeyd] [nvarchar](50) NULL,
			 CONSTRAINT [PK_teyyinatlar] PRIMARY KEY CLUSTERED 
			(
				[id] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			) ON [PRIMARY]

			GO
			/****** Object:  View [dbo].[Apkalinan]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE VIEW [dbo].[Apkalinan]
			AS
			SELECT        dbo.mehsul.mehsul, dbo.malhereket.tarix1, dbo.malhereket.miqdar, dbo.malhereket.idqaimetipi, dbo.mehsul.barkod, dbo.malhereket.endrimsonracixanqiymet, dbo.malhereket.saat, dbo.cariler.cariad, dbo.malhereket.id, 
									 dbo.Qaimetipler.qaimetipi, dbo.malhereket.qiymet, dbo.malhereket.girenqiymet, dbo.malhereket.giren, dbo.malhereket.edv, dbo.mehsul.aqiymet, dbo.mehsul.kod
			FROM            dbo.malhereket INNER JOIN
									 dbo.mehsul ON dbo.malhereket.idmal = dbo.mehsul.id LEFT OUTER JOIN
									 dbo.cariler ON dbo.malhereket.idcari = dbo.cariler.id LEFT OUTER JOIN
									 dbo.Qaimetipler ON dbo.malhereket.idqaimetipi = dbo.Qaimetipler.id
			GROUP BY dbo.mehsul.mehsul, dbo.malhereket.tarix1, dbo.malhereket.idqaimetipi, dbo.mehsul.barkod, dbo.malhereket.endrimsonracixanqiymet, dbo.malhereket.miqdar, dbo.malhereket.saat, dbo.cariler.cariad, dbo.malhereket.id, 
									 dbo.Qaimetipler.qaimetipi, dbo.malhereket.qiymet, dbo.malhereket.girenqiymet, dbo.malhereket.giren, dbo.malhereket.edv, dbo.mehsul.aqiymet, dbo.mehsul.kod
			HAVING        (dbo.malhereket.idqaimetipi = 1) OR
									 (dbo.malhereket.idqaimetipi = 13)

			GO
			/****** Object:  View [dbo].[apkcariqaliq]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE VIEW [dbo].[apkcariqaliq]
			AS
			SELECT        dbo.cariler.id, dbo.cariler.kodu, dbo.cariler.cariad, dbo.cariler.adsoyad, dbo.cariler.firma, dbo.cariler.tel1, dbo.cariler.tel2, dbo.cariler.email1, dbo.cariler.unvan, dbo.cariler.qeydler, 
									 COALESCE (SUM(dbo.hereketler.mexaric), 0) - COALESCE (SUM(dbo.hereketler.medaxil), 0) AS qaliq, dbo.cariqrublar.qrubad, dbo.cariler.qeydtarix
			FROM            dbo.cariler LEFT OUTER JOIN
									 dbo.cariqrublar ON dbo.cariler.idqrub = dbo.cariqrublar.id LEFT OUTER JOIN
									 dbo.hereketler ON dbo.cariler.id = dbo.hereketler.idcari
			GROUP BY dbo.cariler.id, dbo.cariler.kodu, dbo.cariler.cariad, dbo.cariler.adsoyad, dbo.cariler.firma, dbo.cariler.tel1, dbo.cariler.tel2, dbo.cariler.email1, dbo.cariler.unvan, dbo.cariler.qeydler, dbo.cariqrublar.qrubad, 
									 dbo.cariler.qeydtarix
			HAVING        (dbo.cariler.id > 1)

			GO
			/****** Object:  View [dbo].[apkimtinaekran]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE VIEW [dbo].[apkimtinaekran]
			AS
			SELECT        dbo.kassalar.kassaad, dbo.malhereket.idkassasilinme, dbo.malhereket.silinme, dbo.malhereket.qeydler, dbo.malhereket.qiymet, dbo.mehsul.mehsul, dbo.mehsul.barkod, dbo.malhereket.tarix1, 
									 dbo.malhereket.tarix2, dbo.malhereket.saat, dbo.malhereket.id, dbo.malhereket.idmal, dbo.istifadeciler.istifadeci, dbo.malhereket.edv
			FROM            dbo.malhereket INNER JOIN
									 dbo.kassalar ON dbo.malhereket.idkassasilinme = dbo.kassalar.id INNER JOIN
									 dbo.mehsul ON dbo.malhereket.idmal = dbo.mehsul.id INNER JOIN
									 dbo.istifadeciler ON dbo.malhereket.idistifadeci = dbo.istifadeciler.id
			WHERE        (dbo.malhereket.silinme > 0)

			GO
			/****** Object:  View [dbo].[apkmagazaad]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO


			CREATE VIEW [dbo].[apkmagazaad]
			AS
			SELECT        sirketad
			FROM            dbo.sirket

			GO
			/****** Object:  View [dbo].[apkmehsulqaliq]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE VIEW [dbo].[apkmehsulqaliq]
			AS
			SELECT        dbo.mehsul.id, dbo.mehsul.mehsul, COALESCE (SUM(dbo.malhereket.giren), 0) - COALESCE (SUM(dbo.malhereket.cixan), 0) AS qaliq, dbo.mehsul.idqrub, dbo.mehsul.idkateqoriya, dbo.mehsul.kod, 
									 dbo.mehsul.barkod, dbo.mehsul.ref, dbo.mehsul.aqiymet, dbo.mehsul.sqiymet, dbo.mehsul.perakendeqiymet, dbo.mehsul.plu, dbo.mehsul.edv, dbo.mehsul.marka, dbo.mehsul.model, dbo.mehsul.idolcu, 
									 dbo.mehsulolcu.olcu, dbo.mehsulkateqroiya.kateqoriyad, dbo.mehsulqrub.qrubad, dbo.mehsul.idtedaukcu, dbo.cariler.cariad, dbo.mehsul.aktiv, COALESCE (SUM(dbo.malhereket.giren), 0) AS giris, 
									 COALESCE (SUM(dbo.malhereket.cixan), 0) AS cixis, dbo.mehsul.qeydtarix
			FROM            dbo.mehsul LEFT OUTER JOIN
									 dbo.cariler ON dbo.mehsul.idtedaukcu = dbo.cariler.id LEFT OUTER JOIN
									 dbo.mehsulolcu ON dbo.mehsul.idolcu = dbo.mehsulolcu.id LEFT OUTER JOIN
									 dbo.mehsulqrub ON dbo.mehsul.idqrub = dbo.mehsulqrub.id LEFT OUTER JOIN
									 dbo.mehsulkateqroiya ON dbo.mehsul.idkateqoriya = dbo.mehsulkateqroiya.id LEFT OUTER JOIN
									 dbo.malhereket ON dbo.mehsul.id = dbo.malhereket.idmal
			GROUP BY dbo.mehsul.id, dbo.mehsul.mehsul, dbo.mehsul.idqrub, dbo.mehsul.idkateqoriya, dbo.mehsul.kod, dbo.mehsul.barkod, dbo.mehsul.ref, dbo.mehsul.aqiymet, dbo.mehsul.sqiymet, dbo.mehsul.perakendeqiymet, 
									 dbo.mehsul.plu, dbo.mehsul.edv, dbo.mehsul.marka, dbo.mehsul.model, dbo.mehsul.idolcu, dbo.mehsulolcu.olcu, dbo.mehsulkateqroiya.kateqoriyad, dbo.mehsulqrub.qrubad, dbo.mehsul.idtedaukcu, 
									 dbo.cariler.cariad, dbo.mehsul.aktiv, dbo.mehsul.qeydtarix

			GO
			/****** Object:  View [dbo].[apkmenfeet]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO

			CREATE VIEW [dbo].[apkmenfeet]
			AS
			SELECT        dbo.mehsul.mehsul, dbo.mehsul.barkod, dbo.Menfeet.idmenfettipi, SUM(dbo.Menfeet.cixanmiqdar) AS satilanmiqdar, dbo.Menfeet.menfetqiymet, dbo.Menfeet.satilanqiymet, 
									 dbo.Menfeet.satilanqiymet - dbo.Menfeet.menfetqiymet AS [Satisin menfeeti], dbo.Menfeet.tarix, dbo.Menfeet.saat, dbo.Menfeet.id
			FROM            dbo.Menfeet INNER JOIN
									 dbo.mehsul ON dbo.Menfeet.idmehsul = dbo.mehsul.id
			GROUP BY dbo.mehsul.mehsul, dbo.mehsul.barkod, dbo.Menfeet.idmenfettipi, dbo.Menfeet.menfetqiymet, dbo.Menfeet.satilanqiymet, dbo.Menfeet.satilanqiymet - dbo.Menfeet.menfetqiymet, dbo.Menfeet.tarix, 
									 dbo.Menfeet.saat, dbo.Menfeet.id

			GO
			/****** Object:  View [dbo].[apkqaytarilan]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE VIEW [dbo].[apkqaytarilan]
			AS
			SELECT        dbo.malhereket.id, dbo.mehsul.mehsul, dbo.malhereket.tarix1, dbo.malhereket.saat, dbo.malhereket.idqaimetipi, dbo.malhereket.giren, dbo.malhereket.girenqiymet, dbo.cariler.cariad
			FROM            dbo.malhereket INNER JOIN
									 dbo.mehsul ON dbo.malhereket.idmal = dbo.mehsul.id INNER JOIN
									 dbo.cariler ON dbo.malhereket.idcari = dbo.cariler.id
			WHERE        (dbo.malhereket.idqaimetipi = 6) OR
									 (dbo.malhereket.idqaimetipi = 16)

			GO
			/****** Object:  View [dbo].[apksatilanmehsul]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE VIEW [dbo].[apksatilanmehsul]
			AS
			SELECT        dbo.mehsul.mehsul, dbo.malhereket.tarix1, dbo.malhereket.miqdar, dbo.malhereket.idqaimetipi, dbo.mehsul.barkod, dbo.malhereket.endrimsonracixanqiymet, dbo.malhereket.saat, dbo.cariler.cariad, dbo.malhereket.id
			FROM            dbo.malhereket INNER JOIN
									 dbo.mehsul ON dbo.malhereket.idmal = dbo.mehsul.id INNER JOIN
									 dbo.cariler ON dbo.malhereket.idcari = dbo.cariler.id
			GROUP BY dbo.mehsul.mehsul, dbo.malhereket.tarix1, dbo.malhereket.idqaimetipi, dbo.mehsul.barkod, dbo.malhereket.endrimsonracixanqiymet, dbo.malhereket.miqdar, dbo.malhereket.saat, dbo.cariler.cariad, dbo.malhereket.id
			HAVING        (dbo.malhereket.idqaimetipi = 5) OR
									 (dbo.malhereket.idqaimetipi = 15)

			GO
			/****** Object:  View [dbo].[apkuserkassasatis]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO

			CREATE VIEW [dbo].[apkuserkassasatis]
			AS
			SELECT        dbo.istifadeciler.istifadeci, dbo.herekettoplam.id, dbo.herekettoplam.idhereket, dbo.herekettoplam.nagdmedaxil, dbo.herekettoplam.kartmedaxil, dbo.herekettoplam.bonusmedaxil, dbo.herekettoplam.kartmexaric, 
									 dbo.herekettoplam.nagdmexaric, dbo.herekettoplam.bonusmexaric, dbo.herekettoplam.iduser, dbo.herekettoplam.tarix, dbo.herekettoplam.idkassa, dbo.kassalar.kassakod, dbo.herekettoplam.saat
			FROM            dbo.herekettoplam INNER JOIN
									 dbo.istifadeciler ON dbo.herekettoplam.iduser = dbo.istifadeciler.id INNER JOIN
									 dbo.kassalar ON dbo.herekettoplam.idkassa = dbo.kassalar.id

			GO
			/****** Object:  View [dbo].[DBISTIFADECI]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE VIEW [dbo].[DBISTIFADECI]
			AS
			SELECT        dbo.istifadeciler.id, dbo.istifadeciler.istifadeci, dbo.istifadeciler.parol, dbo.istifadeciler.adsoyad, dbo.istifadeciler.qeydtarix, dbo.istifadeciler.aktiv, dbo.istifadeciler.idambar, dbo.istifadeciler.idkassa, dbo.kassalar.kassaad, 
									 dbo.ambarlar.ambarad
			FROM            dbo.istifadeciler LEFT OUTER JOIN
									 dbo.kassalar ON dbo.istifadeciler.idkassa = dbo.kassalar.id LEFT OUTER JOIN
									 dbo.ambarlar ON dbo.istifadeciler.idambar = dbo.ambarlar.id

			GO
			/****** Object:  View [dbo].[dbocariqaliq]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE VIEW [dbo].[dbocariqaliq]
			AS
			SELECT       dbo.cariler.id, dbo.cariler.idqrub, dbo.cariler.kodu, dbo.cariler.cariad, dbo.cariler.adsoyad, dbo.cariler.firma, dbo.cariler.tel1, dbo.cariler.tel2, dbo.cariler.email1, dbo.cariler.email2, dbo.cariler.unvan, dbo.cariler.qeydler, 
									 COALESCE (SUM(dbo.hereketler.mexaric), 0) - COALESCE (SUM(dbo.hereketler.medaxil), 0) AS qaliq, dbo.cariqrublar.qrubad
			FROM            dbo.cariler LEFT OUTER JOIN
									 dbo.cariqrublar ON dbo.cariler.idqrub = dbo.cariqrublar.id LEFT OUTER JOIN
									 dbo.hereketler ON dbo.cariler.id = dbo.hereketler.idcari
			GROUP BY dbo.cariler.id, dbo.cariler.idqrub, dbo.cariler.kodu, dbo.cariler.cariad, dbo.cariler.adsoyad, dbo.cariler.firma, dbo.cariler.tel1, dbo.cariler.tel2, dbo.cariler.email1, dbo.cariler.email2, dbo.cariler.unvan, dbo.cariler.qeydler, 
									 dbo.cariqrublar.qrubad

			GO
			/****** Object:  View [dbo].[Kartbonusqaliq]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE VIEW [dbo].[Kartbonusqaliq]
			AS
			SELECT        dbo.Kartlar.kartno, dbo.Kartlar.id, COALESCE (SUM(dbo.Katbonushereket.girenbonus), 0) - COALESCE (SUM(dbo.Katbonushereket.cixanbonus), 0) AS qaliq, COALESCE (SUM(dbo.Katbonushereket.cixanbonus), 0) 
									 AS cixan, COALESCE (SUM(dbo.Katbonushereket.girenbonus), 0) AS giren
			FROM            dbo.Katbonushereket RIGHT OUTER JOIN
									 dbo.Kartlar ON dbo.Katbonushereket.idkart = dbo.Kartlar.id
			GROUP BY dbo.Kartlar.kartno, dbo.Kartlar.id

			GO
			/****** Object:  View [dbo].[qaimebasliq]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE VIEW [dbo].[qaimebasliq]
			AS
			SELECT        dbo.Qaimeler.id, dbo.Qaimeler.idqaimetip, dbo.Qaimeler.idcari, dbo.Qaimeler.idistifadeci, dbo.Qaimeler.idkassa, dbo.cariler.cariad, dbo.cariler.adsoyad, dbo.cariler.firma, dbo.cariler.tel1, 
									 dbo.istifadeciler.istifadeci, dbo.kassalar.kassakod, dbo.kassalar.kassaad, dbo.Qaimetipler.qaimetipi, dbo.Qaimeler.tarix1, dbo.Qaimeler.tarix2, dbo.Qaimeler.saat, dbo.Qaimeler.nomre, dbo.Qaimeler.mebleg, 
									 dbo.Qaimeler.endirim, dbo.Qaimeler.endirimfaiz, dbo.Qaimeler.edvtoplam, dbo.Qaimeler.yekunmebleg, dbo.Qaimeler.odendi, dbo.Qaimeler.qaytarildi
			FROM            dbo.Qaimeler INNER JOIN
									 dbo.Qaimetipler ON dbo.Qaimeler.idqaimetip = dbo.Qaimetipler.id INNER JOIN
									 dbo.kassalar ON dbo.Qaimeler.idkassa = dbo.kassalar.id INNER JOIN
									 dbo.istifadeciler ON dbo.Qaimeler.idistifadeci = dbo.istifadeciler.id INNER JOIN
									 dbo.cariler ON dbo.Qaimeler.idcari = dbo.cariler.id
			WHERE        (dbo.Qaimeler.idqaimetip = 5 OR
									 dbo.Qaimeler.idqaimetip = 6)

			GO
			/****** Object:  View [dbo].[v_Qaimeler]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE VIEW [dbo].[v_Qaimeler]
			AS
			SELECT        TOP (100) PERCENT q.idqaimetip, Ma.code, Ma.name, ISNULL(YEAR(q.tarix1), YEAR(GETDATE())) AS il, ISNULL(SUM(q.mebleg), 0) AS Mebleg, ISNULL(SUM(q.endirim), 0) AS Endirim, ISNULL(SUM(q.yekunmebleg), 0) 
									 AS Yekunmebleg, ISNULL(SUM(q.nagdodeme), 0) AS Nagdodeme, ISNULL(SUM(q.kreditodeme), 0) AS Kreditodeme, ISNULL(SUM(q.bonusodeme), 0) AS Bonusodeme, ISNULL(SUM(q.edvtoplam), 0) AS edvtoplam
			FROM            dbo.Months_Aze AS Ma LEFT OUTER JOIN
									 dbo.Qaimeler AS q ON Ma.code = MONTH(q.tarix1) AND q.idqaimetip = 5 AND YEAR(q.tarix1) = YEAR(GETDATE())
			GROUP BY q.idqaimetip, Ma.code, Ma.name, YEAR(q.tarix1)
			ORDER BY Ma.code

			GO
			/****** Object:  View [dbo].[v_qaimetoplamlar]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE VIEW [dbo].[v_qaimetoplamlar]
			AS
			SELECT        TOP (100) PERCENT Ma.code, Ma.name, ISNULL(YEAR(q.tarix), YEAR(GETDATE())) AS il, ISNULL(SUM(q.syekunmebleg), 0) AS satis, ISNULL(SUM(q.sedvmebleg), 0) AS edv, ISNULL(SUM(q.iedvmebleg), 0) AS iedv, 
									 ISNULL(SUM(q.iyekunmebleg), 0) AS iade
			FROM            dbo.Months_Aze AS Ma LEFT OUTER JOIN
									 dbo.Qaimetoplamlar AS q ON Ma.code = MONTH(q.tarix) AND YEAR(q.tarix) = YEAR(GETDATE())
			GROUP BY Ma.code, Ma.name, YEAR(q.tarix)
			ORDER BY Ma.code

			GO
			SET ANSI_PADDING ON

			GO
			/****** Object:  Index [NonClusteredIndex-20210209-114051]    Script Date: 2/28/2023 12:36:49 AM ******/
			CREATE UNIQUE NONCLUSTERED INDEX [NonClusteredIndex-20210209-114051] ON [dbo].[mehsul]
			(
				[barkod] ASC
			)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, SORT_IN_TEMPDB = OFF, IGNORE_DUP_KEY = OFF, DROP_EXISTING = OFF, ONLINE = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
			GO
			ALTER TABLE [dbo].[hereketler] ADD  CONSTRAINT [DF_hereketler_idqaime]  DEFAULT ((0)) FOR [idqaime]
			GO
			ALTER TABLE [dbo].[hereketler] ADD  CONSTRAINT [DF_hereketler_idkart]  DEFAULT ((0)) FOR [idkart]
			GO
			ALTER TABLE [dbo].[hereketler] ADD  CONSTRAINT [DF_hereketler_idteyinat]  DEFAULT ((0)) FOR [idteyinat]
			GO
			ALTER TABLE [dbo].[hereketler] ADD  CONSTRAINT [DF_hereketler_medaxil]  DEFAULT ((0)) FOR [medaxil]
			GO
			ALTER TABLE [dbo].[hereketler] ADD  CONSTRAINT [DF_hereketler_mexaric]  DEFAULT ((0)) FOR [mexaric]
			GO
			ALTER TABLE [dbo].[hereketler] ADD  CONSTRAINT [DF_hereketler_gorunenmebleg]  DEFAULT ((0)) FOR [gorunenmebleg]
			GO
			ALTER TABLE [dbo].[hereketler] ADD  CONSTRAINT [DF_hereketler_idkassa]  DEFAULT ((0)) FOR [idkassa]
			GO
			ALTER TABLE [dbo].[hereketler] ADD  CONSTRAINT [DF_hereketler_idambar]  DEFAULT ((0)) FOR [idambar]
			GO
			ALTER TABLE [dbo].[hereketler] ADD  CONSTRAINT [DF_hereketler_idcari]  DEFAULT ((0)) FOR [idcari]
			GO
			ALTER TABLE [dbo].[hereketler] ADD  CONSTRAINT [DF_hereketler_idodeme]  DEFAULT ((0)) FOR [idodeme]
			GO
			ALTER TABLE [dbo].[hereketler] ADD  CONSTRAINT [DF_hereketler_tarix2]  DEFAULT (getdate()) FOR [tarix2]
			GO
			ALTER TABLE [dbo].[hereketler] ADD  CONSTRAINT [DF_hereketler_nomre]  DEFAULT ((0)) FOR [nomre]
			GO
			ALTER TABLE [dbo].[hereketler] ADD  CONSTRAINT [DF_hereketler_qaimeno]  DEFAULT ((0)) FOR [qaimeno]
			GO
			ALTER TABLE [dbo].[hereketler] ADD  CONSTRAINT [DF_hereketler_idmenecer]  DEFAULT ((0)) FOR [idmenecer]
			GO
			ALTER TABLE [dbo].[hereketler] ADD  CONSTRAINT [DF_hereketler_idservis]  DEFAULT ((0)) FOR [idservis]
			GO
			ALTER TABLE [dbo].[herekettoplam] ADD  CONSTRAINT [DF_herekettoplam_idhereket]  DEFAULT ((0)) FOR [idhereket]
			GO
			ALTER TABLE [dbo].[herekettoplam] ADD  CONSTRAINT [DF_herekettoplam_nagdmedaxil]  DEFAULT ((0)) FOR [nagdmedaxil]
			GO
			ALTER TABLE [dbo].[herekettoplam] ADD  CONSTRAINT [DF_herekettoplam_kartmedaxil]  DEFAULT ((0)) FOR [kartmedaxil]
			GO
			ALTER TABLE [dbo].[herekettoplam] ADD  CONSTRAINT [DF_herekettoplam_bonusmedaxil]  DEFAULT ((0)) FOR [bonusmedaxil]
			GO
			ALTER TABLE [dbo].[herekettoplam] ADD  CONSTRAINT [DF_herekettoplam_nagdmexaric]  DEFAULT ((0)) FOR [nagdmexaric]
			GO
			ALTER TABLE [dbo].[herekettoplam] ADD  CONSTRAINT [DF_herekettoplam_kartmexaric]  DEFAULT ((0)) FOR [kartmexaric]
			GO
			ALTER TABLE [dbo].[herekettoplam] ADD  CONSTRAINT [DF_herekettoplam_bonusmexaric]  DEFAULT ((0)) FOR [bonusmexaric]
			GO
			ALTER TABLE [dbo].[herekettoplam] ADD  CONSTRAINT [DF_herekettoplam_iduser]  DEFAULT ((0)) FOR [iduser]
			GO
			ALTER TABLE [dbo].[herekettoplam] ADD  CONSTRAINT [DF_herekettoplam_idkassa]  DEFAULT ((0)) FOR [idkassa]
			GO
			ALTER TABLE [dbo].[Katbonushereket] ADD  CONSTRAINT [DF_Katbonushereket_idistifadeci]  DEFAULT ((0)) FOR [idistifadeci]
			GO
			ALTER TABLE [dbo].[Katbonushereket] ADD  CONSTRAINT [DF_Katbonushereket_idkassa]  DEFAULT ((0)) FOR [idkassa]
			GO
			ALTER TABLE [dbo].[Katbonushereket] ADD  CONSTRAINT [DF_Katbonushereket_idbonustip]  DEFAULT ((0)) FOR [idbonustip]
			GO
			ALTER TABLE [dbo].[Katbonushereket] ADD  CONSTRAINT [DF_Katbonushereket_idhereket]  DEFAULT ((0)) FOR [idhereket]
			GO
			ALTER TABLE [dbo].[Katbonushereket] ADD  CONSTRAINT [DF_Katbonushereket_alisverismebleg]  DEFAULT ((0)) FOR [alisverismebleg]
			GO
			ALTER TABLE [dbo].[Katbonushereket] ADD  CONSTRAINT [DF_Katbonushereket_girenbonus]  DEFAULT ((0)) FOR [girenbonus]
			GO
			ALTER TABLE [dbo].[Katbonushereket] ADD  CONSTRAINT [DF_Katbonushereket_cixanbonus]  DEFAULT ((0)) FOR [cixanbonus]
			GO
			ALTER TABLE [dbo].[malhereket] ADD  CONSTRAINT [DF_malhereket_idservis]  DEFAULT ((0)) FOR [idservis]
			GO
			ALTER TABLE [dbo].[malhereket] ADD  CONSTRAINT [DF_malhereket_idqaime]  DEFAULT ((0)) FOR [idqaime]
			GO
			ALTER TABLE [dbo].[malhereket] ADD  CONSTRAINT [DF_malhereket_idqaimetipi]  DEFAULT ((0)) FOR [idqaimetipi]
			GO
			ALTER TABLE [dbo].[malhereket] ADD  CONSTRAINT [DF_malhereket_idcari]  DEFAULT ((0)) FOR [idcari]
			GO
			ALTER TABLE [dbo].[malhereket] ADD  CONSTRAINT [DF_malhereket_idambar]  DEFAULT ((0)) FOR [idambar]
			GO
			ALTER TABLE [dbo].[malhereket] ADD  CONSTRAINT [DF_malhereket_idmal]  DEFAULT ((0)) FOR [idmal]
			GO
			ALTER TABLE [dbo].[malhereket] ADD  CONSTRAINT [DF_malhereket_giren]  DEFAULT ((0)) FOR [giren]
			GO
			ALTER TABLE [dbo].[malhereket] ADD  CONSTRAINT [DF_malhereket_cixan]  DEFAULT ((0)) FOR [cixan]
			GO
			ALTER TABLE [dbo].[malhereket] ADD  CONSTRAINT [DF_malhereket_menfetqiymet]  DEFAULT ((0)) FOR [menfetqiymet]
			GO
			ALTER TABLE [dbo].[malhereket] ADD  CONSTRAINT [DF_malhereket_girenqiymet]  DEFAULT ((0)) FOR [girenqiymet]
			GO
			ALTER TABLE [dbo].[malhereket] ADD  CONSTRAINT [DF_malhereket_cixanqiymet]  DEFAULT ((0)) FOR [cixanqiymet]
			GO
			ALTER TABLE [dbo].[malhereket] ADD  CONSTRAINT [DF_malhereket_endrimsonracixanqiymet]  DEFAULT ((0)) FOR [endrimsonracixanqiymet]
			GO
			ALTER TABLE [dbo].[malhereket] ADD  CONSTRAINT [DF_malhereket_satisqiymeti]  DEFAULT ((0)) FOR [satisqiymeti]
			GO
			ALTER TABLE [dbo].[malhereket] ADD  CONSTRAINT [DF_malhereket_endirimfaiz]  DEFAULT ((0)) FOR [endirimfaiz]
			GO
			ALTER TABLE [dbo].[malhereket] ADD  CONSTRAINT [DF_malhereket_endirimmebleg]  DEFAULT ((0)) FOR [endirimmebleg]
			GO
			ALTER TABLE [dbo].[malhereket] ADD  CONSTRAINT [DF_malhereket_edv]  DEFAULT ((0)) FOR [edv]
			GO
			ALTER TABLE [dbo].[malhereket] ADD  CONSTRAINT [DF_malhereket_edvmebleg]  DEFAULT ((0)) FOR [edvmebleg]
			GO
			ALTER TABLE [dbo].[malhereket] ADD  CONSTRAINT [DF_malhereket_idistifadeci]  DEFAULT ((0)) FOR [idistifadeci]
			GO
			ALTER TABLE [dbo].[malhereket] ADD  CONSTRAINT [DF_malhereket_miqdar]  DEFAULT ((0)) FOR [miqdar]
			GO
			ALTER TABLE [dbo].[malhereket] ADD  CONSTRAINT [DF_malhereket_qiymet]  DEFAULT ((0)) FOR [qiymet]
			GO
			ALTER TABLE [dbo].[malhereket] ADD  CONSTRAINT [DF_malhereket_idkassasilinme]  DEFAULT ((0)) FOR [idkassasilinme]
			GO
			ALTER TABLE [dbo].[mehsul] ADD  CONSTRAINT [DF_mehsul_idtedaukcu]  DEFAULT ((0)) FOR [idtedaukcu]
			GO
			ALTER TABLE [dbo].[mehsul] ADD  CONSTRAINT [DF_mehsul_idolcu]  DEFAULT ((1)) FOR [idolcu]
			GO
			ALTER TABLE [dbo].[mehsul] ADD  CONSTRAINT [DF_mehsul_idqrub]  DEFAULT ((0)) FOR [idqrub]
			GO
			ALTER TABLE [dbo].[mehsul] ADD  CONSTRAINT [DF_mehsul_idkateqoriya]  DEFAULT ((0)) FOR [idkateqoriya]
			GO
			ALTER TABLE [dbo].[mehsul] ADD  CONSTRAINT [DF_mehsul_codetype]  DEFAULT ((0)) FOR [codetype]
			GO
			ALTER TABLE [dbo].[mehsul] ADD  CONSTRAINT [DF_mehsul_aqiymet]  DEFAULT ((0)) FOR [aqiymet]
			GO
			ALTER TABLE [dbo].[mehsul] ADD  CONSTRAINT [DF_mehsul_sqiymet]  DEFAULT ((0)) FOR [sqiymet]
			GO
			ALTER TABLE [dbo].[mehsul] ADD  DEFAULT ((0)) FOR [sqiymet2]
			GO
			ALTER TABLE [dbo].[mehsul] ADD  CONSTRAINT [DF_mehsul_gelir]  DEFAULT ((0)) FOR [gelir]
			GO
			ALTER TABLE [dbo].[mehsul] ADD  CONSTRAINT [DF_mehsul_perakendeqiymet]  DEFAULT ((0)) FOR [perakendeqiymet]
			GO
			ALTER TABLE [dbo].[mehsul] ADD  CONSTRAINT [DF_mehsul_faiz]  DEFAULT ((0)) FOR [faiz]
			GO
			ALTER TABLE [dbo].[mehsul] ADD  CONSTRAINT [DF_mehsul_aktiv]  DEFAULT ((1)) FOR [aktiv]
			GO
			ALTER TABLE [dbo].[mehsul] ADD  CONSTRAINT [DF_mehsul_edv]  DEFAULT ((18)) FOR [edv]
			GO
			ALTER TABLE [dbo].[mehsul] ADD  CONSTRAINT [DF_mehsul_edvderece]  DEFAULT ((0)) FOR [edvderece]
			GO
			ALTER TABLE [dbo].[mehsul] ADD  CONSTRAINT [DF_mehsul_ilkqaliq]  DEFAULT ((0)) FOR [ilkqaliq]
			GO
			ALTER TABLE [dbo].[mehsul] ADD  CONSTRAINT [DF_mehsul_icsay]  DEFAULT ((1)) FOR [icsay]
			GO
			ALTER TABLE [dbo].[Qaimeler] ADD  CONSTRAINT [DF_Qaimeler_idqaimetip]  DEFAULT ((1)) FOR [idqaimetip]
			GO
			ALTER TABLE [dbo].[Qaimeler] ADD  CONSTRAINT [DF_Qaimeler_idqaime]  DEFAULT ((0)) FOR [idqaime]
			GO
			ALTER TABLE [dbo].[Qaimeler] ADD  CONSTRAINT [DF_Qaimeler_idcari]  DEFAULT ((1)) FOR [idcari]
			GO
			ALTER TABLE [dbo].[Qaimeler] ADD  CONSTRAINT [DF_Qaimeler_idistifadeci]  DEFAULT ((0)) FOR [idistifadeci]
			GO
			ALTER TABLE [dbo].[Qaimeler] ADD  CONSTRAINT [DF_Qaimeler_idkassa]  DEFAULT ((0)) FOR [idkassa]
			GO
			ALTER TABLE [dbo].[Qaimeler] ADD  CONSTRAINT [DF_Qaimeler_idkart]  DEFAULT ((0)) FOR [idkart]
			GO
			ALTER TABLE [dbo].[Qaimeler] ADD  CONSTRAINT [DF_Qaimeler_idbonustip]  DEFAULT ((0)) FOR [idbonustip]
			GO
			ALTER TABLE [dbo].[Qaimeler] ADD  CONSTRAINT [DF_Qaimeler_idodenistip]  DEFAULT ((0)) FOR [idodenistip]
			GO
			ALTER TABLE [dbo].[Qaimeler] ADD  CONSTRAINT [DF_Qaimeler_idambar]  DEFAULT ((0)) FOR [idambar]
			GO
			ALTER TABLE [dbo].[Qaimeler] ADD  CONSTRAINT [DF_Qaimeler_mebleg]  DEFAULT ((0)) FOR [mebleg]
			GO
			ALTER TABLE [dbo].[Qaimeler] ADD  CONSTRAINT [DF_Qaimeler_endirim]  DEFAULT ((0)) FOR [endirim]
			GO
			ALTER TABLE [dbo].[Qaimeler] ADD  CONSTRAINT [DF_Qaimeler_endirimfaiz]  DEFAULT ((0)) FOR [endirimfaiz]
			GO
			ALTER TABLE [dbo].[Qaimeler] ADD  CONSTRAINT [DF_Qaimeler_edvtoplam]  DEFAULT ((0)) FOR [edvtoplam]
			GO
			ALTER TABLE [dbo].[Qaimeler] ADD  CONSTRAINT [DF_Qaimeler_yekunmebleg]  DEFAULT ((0)) FOR [yekunmebleg]
			GO
			ALTER TABLE [dbo].[Qaimeler] ADD  CONSTRAINT [DF_Qaimeler_odendi]  DEFAULT ((0)) FOR [odendi]
			GO
			ALTER TABLE [dbo].[Qaimeler] ADD  CONSTRAINT [DF_Qaimeler_qaytarildi]  DEFAULT ((0)) FOR [qaytarildi]
			GO
			ALTER TABLE [dbo].[Qaimeler] ADD  DEFAULT ((0)) FOR [documentid]
			GO
			ALTER TABLE [dbo].[Qaimeler] ADD  DEFAULT ((0)) FOR [fiscalID]
			GO
			ALTER TABLE [dbo].[Qaimeler] ADD  DEFAULT ((0)) FOR [fiscalNum]
			GO
			ALTER TABLE [dbo].[Qaimeler] ADD  DEFAULT ((0)) FOR [rrn]
			GO
			ALTER TABLE [dbo].[Qaimeler] ADD  DEFAULT ((0)) FOR [auth]
			GO
			ALTER TABLE [dbo].[Qaimeler] ADD  DEFAULT ((0)) FOR [card_num]
			GO
			ALTER TABLE [dbo].[Qaimeler] ADD  DEFAULT ((0)) FOR [checkNum]
			GO
			ALTER TABLE [dbo].[Qaimetoplamlar] ADD  CONSTRAINT [DF_Qaimetoplamlar_smebleg]  DEFAULT ((0)) FOR [smebleg]
			GO
			ALTER TABLE [dbo].[Qaimetoplamlar] ADD  CONSTRAINT [DF_Qaimetoplamlar_enmebleg]  DEFAULT ((0)) FOR [senmebleg]
			GO
			ALTER TABLE [dbo].[Qaimetoplamlar] ADD  CONSTRAINT [DF_Qaimetoplamlar_sedvmebleg]  DEFAULT ((0)) FOR [sedvmebleg]
			GO
			ALTER TABLE [dbo].[Qaimetoplamlar] ADD  CONSTRAINT [DF_Qaimetoplamlar_syekunmebleg]  DEFAULT ((0)) FOR [syekunmebleg]
			GO
			ALTER TABLE [dbo].[Qaimetoplamlar] ADD  CONSTRAINT [DF_Qaimetoplamlar_ismebleg]  DEFAULT ((0)) FOR [ismebleg]
			GO
			ALTER TABLE [dbo].[Qaimetoplamlar] ADD  CONSTRAINT [DF_Qaimetoplamlar_ienmebleg]  DEFAULT ((0)) FOR [ienmebleg]
			GO
			ALTER TABLE [dbo].[Qaimetoplamlar] ADD  CONSTRAINT [DF_Qaimetoplamlar_iyekunmebleg]  DEFAULT ((0)) FOR [iyekunmebleg]
			GO
			ALTER TABLE [dbo].[Qaimetoplamlar] ADD  CONSTRAINT [DF_Qaimetoplamlar_iedvmebleg]  DEFAULT ((0)) FOR [iedvmebleg]
			GO
			ALTER TABLE [dbo].[herekettoplam]  WITH CHECK ADD  CONSTRAINT [FK_herekettoplam_hereketler] FOREIGN KEY([idhereket])
			REFERENCES [dbo].[hereketler] ([id])
			ON DELETE CASCADE
			GO
			ALTER TABLE [dbo].[herekettoplam] CHECK CONSTRAINT [FK_herekettoplam_hereketler]
			GO
			ALTER TABLE [dbo].[Menfeet]  WITH CHECK ADD  CONSTRAINT [FK_Menfeet_malhereket] FOREIGN KEY([idmalhereket])
			REFERENCES [dbo].[malhereket] ([id])
			ON DELETE CASCADE
			GO
			ALTER TABLE [dbo].[Menfeet] CHECK CONSTRAINT [FK_Menfeet_malhereket]
			GO
			ALTER TABLE [dbo].[Qaimeler]  WITH CHECK ADD  CONSTRAINT [FK_Qaimeler_cariler] FOREIGN KEY([idcari])
			REFERENCES [dbo].[cariler] ([id])
			GO
			ALTER TABLE [dbo].[Qaimeler] CHECK CONSTRAINT [FK_Qaimeler_cariler]
			GO
			ALTER TABLE [dbo].[Qaimeler]  WITH CHECK ADD  CONSTRAINT [FK_Qaimeler_Qaimetipler] FOREIGN KEY([idqaimetip])
			REFERENCES [dbo].[Qaimetipler] ([id])
			GO
			ALTER TABLE [dbo].[Qaimeler] CHECK CONSTRAINT [FK_Qaimeler_Qaimetipler]
			GO
			ALTER TABLE [dbo].[DBUpdateVersion]  WITH CHECK ADD  CONSTRAINT [CK_T1_Locked] CHECK  (([ID]=(0)))
			GO
			ALTER TABLE [dbo].[DBUpdateVersion] CHECK CONSTRAINT [CK_T1_Locked]
			GO
			/****** Object:  StoredProcedure [dbo].[Malyuryenbakiye]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE PROCEDURE [dbo].[Malyuryenbakiye]
			(
				@parametre1 int
			)
			AS
				SET NOCOUNT ON;
			SELECT        c.mehsul, b.id, b.idqaimetipi, b.tarix1, b.saat, b.giren, b.cixan, b.bakiye, Qaimetipler.qaimetipi
			FROM            (SELECT        id, idmal, idqaimetipi, tarix1, saat, giren, cixan,
																						(SELECT        SUM(giren - cixan) AS Expr1
																						  FROM            malhereket
																						  WHERE        (tarix1 < t1.tarix1) AND (idmal = @parametre1) OR
																													(tarix1 = t1.tarix1) AND (idmal = @parametre1) AND (id <= t1.id)) AS bakiye
																					 FROM            malhereket AS t1
																					 WHERE        (idmal = @parametre1)) AS b INNER JOIN
									 mehsul AS c ON c.id = b.idmal INNER JOIN
									 Qaimetipler ON b.idqaimetipi = Qaimetipler.id
			GROUP BY c.mehsul, b.id, b.idqaimetipi, b.tarix1, b.saat, b.giren, b.cixan, b.bakiye, Qaimetipler.qaimetipi
			ORDER BY b.tarix1, b.id
			GO
			/****** Object:  StoredProcedure [dbo].[pr_AddColumn]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE PROCEDURE [dbo].[pr_AddColumn](@tableName nvarchar(200), @columnName nvarchar(200), @parameters nvarchar(200))
			AS
			BEGIN
			   DECLARE @table nvarchar(200)
			   DECLARE @column nvarchar(200)
			   DECLARE @constraint nvarchar(200)
			   DECLARE @default nvarchar(200)
			   DECLARE @parameters2 nvarchar(200)
			   DECLARE @dno INT
			   SELECT @table = t.name, @column = c.name, @constraint = cs.name FROM sys.tables t
			   LEFT JOIN sys.columns c ON c.object_id = t.object_id and c.name = @columnName
			   LEFT JOIN sys.default_constraints cs ON cs.parent_object_id = t.object_id AND cs.parent_column_id = c.column_id
			   WHERE t.name = @tableName
			   IF @table IS NOT NULL
			   BEGIN
				  IF @column IS NULL
				  BEGIN
					 EXEC('ALTER TABLE ' + @tableName + ' ADD ' + @columnName + ' ' + @parameters)
				  END
				  ELSE
				  BEGIN
				  IF @constraint IS NOT NULL
				  BEGIN
					 EXEC('ALTER TABLE ' + @tableName + ' DROP CONSTRAINT ' + @constraint)
				  END
				  SET @dno = CHARINDEX('DEFAULT(',  @parameters, 0)
				  IF (@dno>0)
				  BEGIN
					 SET @default = SUBSTRING(@parameters,@dno+8,CHARINDEX(' ',@parameters,@dno)-(@dno+9))
					 SET @default = REPLACE(@default,char(39),char(39)+char(39))
					 SET @parameters2 = SUBSTRING(@parameters, 0, @dno-1) + SUBSTRING(@parameters, CHARINDEX(' ',@parameters,@dno),200)
					 SET @parameters = SUBSTRING(@parameters, 0, @dno-1)
					 EXEC('UPDATE ' + @tableName + ' SET ' + @columnName + ' = ' + @default + ' WHERE ' + @columnName + ' IS NULL')
					 EXEC('ALTER TABLE ' + @tableName + ' ADD DEFAULT(' +  @default + ') FOR ' + @columnName)
					 EXEC('ALTER TABLE ' + @tableName + ' ALTER COLUMN ' +  @columnName  + ' ' + @parameters2 )
				  END
				  ELSE
				  BEGIN
					 EXEC('ALTER TABLE ' + @tableName + ' ALTER COLUMN ' + @columnName + ' ' + @parameters)
				  END 
			   END
			END
			END
			GO
			/****** Object:  StoredProcedure [dbo].[pr_DBversion]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE PROCEDURE [dbo].[pr_DBversion](@version INT)
			AS
			BEGIN
			   UPDATE DBUpdateVersion SET DBversion = @version
			END
			GO
			/****** Object:  StoredProcedure [dbo].[pr_DropColumn]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE PROCEDURE [dbo].[pr_DropColumn](@tableName nvarchar(200), @columnName nvarchar(200))
			 AS
			 BEGIN
			 DECLARE @table nvarchar(200)
			 DECLARE @column nvarchar(200)
			 DECLARE @constraint nvarchar(200)
			 SELECT @table = t.name, @column = c.name, @constraint = cs.name FROM sys.tables t
			 LEFT JOIN sys.columns c ON c.object_id = t.object_id and c.name = @columnName
			 LEFT JOIN sys.default_constraints cs ON cs.parent_object_id = t.object_id AND cs.parent_column_id = c.column_id
			 WHERE t.name = @tableName
			 IF @table IS NOT NULL
			 BEGIN
				IF @column IS NOT NULL
				BEGIN
				   IF @constraint IS NOT NULL
				   BEGIN
					  EXEC('ALTER TABLE ' + @tableName + ' DROP CONSTRAINT ' + @constraint)
				   END
				   EXEC('ALTER TABLE ' + @tableName + ' DROP COLUMN ' + @columnName)
				END
			 END
			 END
			GO
			/****** Object:  StoredProcedure [dbo].[SelectQuery]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE PROCEDURE [dbo].[SelectQuery]
			(
				@Param1 int
			)
			AS
				SET NOCOUNT ON;
			SELECT        id, idistifadeci, carilerekran, mehsulekran, kassaekran, psatis, psimtina, pendirim, puserler, piade, pmiqdardeyis, pqiymetdeyis, pazaltma, pcariyesatis, pkassarapor
			FROM            selahiyetler
			WHERE        (idistifadeci = @Param1)
			GO
			/****** Object:  StoredProcedure [dbo].[YuruyenBakiye]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE proc [dbo].[YuruyenBakiye]
			(@cariId int)
			as
			select c.cariad, b.Id, b.tarix1, b.medaxil, b.mexaric, b.bakiye from
			(select t1.Id, t1.idcari, t1.tarix1, t1.medaxil, t1.mexaric, 
					 (select sum(medaxil - mexaric) from hereketler where (tarix1 < t1.tarix1 or tarix1 = t1.tarix1 and id <= t1.id) and idcari = @cariId) as bakiye
			from hereketler as t1 
			where t1.idcari = @cariId) b inner join cariler c on c.id = b.idcari
			order by b.tarix1, b.Id

			GO
			/****** Object:  Trigger [dbo].[yukle]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			create trigger [dbo].[yukle] on [dbo].[ambarlar]
			after insert
			as 
			declare @id int
			declare @ambarad nvarchar(50)
			declare @kompad nvarchar(50)
			select @id=id from inserted
			select @ambarad=ambarad from inserted
			SELECT @kompad=@@SERVERNAME from inserted



			INSERT INTO cariler
									 (cariad,adsoyad)
			VALUES        (@id,@kompad)







			GO
			/****** Object:  Trigger [dbo].[trigger2]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE trigger [dbo].[trigger2]
			on [dbo].[hereketler]
			after insert
			as
			begin
			Declare @IDHEREKETTIP int
			Declare @ID int
			Declare @IDODEME int
			Declare @idkassa int
			Declare @IDISTIFADECI int
			Declare @TARIX1 datetime
			Declare @saat datetime
			Declare @MEDAXIL numeric(16, 3)
			Declare @MEXARIC numeric(16, 3)
			Select @IDHEREKETTIP=idherekettip from inserted
			Select @ID=id from inserted
			Select @IDODEME=idodeme from inserted
			Select @idkassa=idkassa from inserted
			Select @IDISTIFADECI=idistifadeci from inserted
			Select @TARIX1=tarix1 from inserted
			Select @MEDAXIL=medaxil from inserted
			Select @MEXARIC=mexaric from inserted
			Select @saat=saat from inserted

			if (@IDHEREKETTIP=3)
				if (@IDODEME=1)
					insert into herekettoplam(idhereket, iduser, tarix,saat,nagdmedaxil,idkassa) values (@ID, @IDISTIFADECI, @TARIX1,@saat, @MEDAXIL,@idkassa)
				else if (@IDODEME=2)
					insert into herekettoplam(idhereket, iduser, tarix,saat, kartmedaxil,idkassa) values (@ID, @IDISTIFADECI, @TARIX1,@saat, @MEDAXIL,@idkassa)
				else if (@IDODEME=3)
					insert into herekettoplam(idhereket, iduser, tarix,saat, bonusmedaxil,idkassa) values (@ID, @IDISTIFADECI, @TARIX1,@saat, @MEDAXIL,@idkassa)
				else print(' ')
			else if (@IDHEREKETTIP=4)
				if (@IDODEME=1)
					insert into herekettoplam(idhereket, iduser, tarix,saat, nagdmexaric,idkassa) values (@ID, @IDISTIFADECI, @TARIX1,@saat, @MEXARIC,@idkassa)
				else if (@IDODEME=2)
					insert into herekettoplam(idhereket, iduser, tarix,saat, kartmexaric,idkassa) values (@ID, @IDISTIFADECI, @TARIX1,@saat, @MEXARIC,@idkassa)
				else if (@IDODEME=3)
					insert into herekettoplam(idhereket, iduser, tarix,saat, bonusmexaric,idkassa) values (@ID, @IDISTIFADECI, @TARIX1,@saat, @MEXARIC,@idkassa)
				else print(' ')
			else print(' ')
			end


			GO
			/****** Object:  Trigger [dbo].[malhereket_elave_mehsul_qiymet_guncelleme]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE trigger [dbo].[malhereket_elave_mehsul_qiymet_guncelleme] on [dbo].[malhereket]
			AFTER insert
			as 
			declare @id int
			declare @idqaimetipi int
			declare @idmal int
			declare @edv numeric (16,3)
			declare @idcari int
			declare @qiymet decimal (16,2)
			declare @satisqiymeti decimal (16,2)
			declare @cixanqiymet decimal
			select @id=id from inserted
			select @idmal=idmal from inserted
			select @qiymet=qiymet from inserted
			select @satisqiymeti=satisqiymeti from inserted
			select @cixanqiymet=cixanqiymet from inserted
			select @idqaimetipi=idqaimetipi from inserted
			select @edv=edv from inserted

			select @idcari=idcari from inserted
			--select @id=id from inserted

			--SELECT @kompad=@@SERVERNAME from inserted

			if @idqaimetipi=1


			UPDATE       mehsul
			SET                idtedaukcu = @idcari,
										 aqiymet = @qiymet,sqiymet=@satisqiymeti,edv=@edv
                         
			WHERE        (id = @idmal)

			GO
			/****** Object:  Trigger [dbo].[malhereket_guncel__qiymet_guncelleme]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE trigger [dbo].[malhereket_guncel__qiymet_guncelleme] on [dbo].[malhereket]
			AFTER update
			as 
			declare @id int
			declare @idqaimetipi int
			declare @idmal int
			declare @idcari int
			declare @qiymet decimal (16,2)
			declare @edv numeric (16,2)
			declare @satisqiymeti decimal (16,2)
			declare @cixanqiymet decimal
			select @id = min(id) from inserted
			while @id is not null
			begin
			select @idmal=idmal from inserted where id = @id
			select @qiymet=qiymet from inserted where id = @id
			select @satisqiymeti=satisqiymeti from inserted where id = @id
			select @cixanqiymet=cixanqiymet from inserted where id = @id
			select @idqaimetipi=idqaimetipi from inserted where id = @id
			select @idcari=idcari from inserted where id = @id
			select @edv=edv from inserted where id = @id
			--select @id=id from inserted

			--SELECT @kompad=@@SERVERNAME from inserted

			if @idqaimetipi=1

			IF UPDATE(idcari)
			BEGIN
			  UPDATE       mehsul
			SET                idtedaukcu = @idcari
                          
                         
			WHERE        (id = @idmal)
			end
			if @idqaimetipi=1
			IF UPDATE(girenqiymet)
			BEGIN
			  UPDATE       mehsul
			SET                
										 aqiymet = @qiymet   
                         
			WHERE        (id = @idmal)

			END
			if @idqaimetipi=1
			IF UPDATE(satisqiymeti)
			BEGIN
			  UPDATE       mehsul
			SET                
										 sqiymet = @satisqiymeti 
                         
			WHERE        (id = @idmal)

			END

			if @idqaimetipi=1
			IF UPDATE(edv)
			BEGIN
			  UPDATE       mehsul
			SET                
										 edv = @edv
                         
			WHERE        (id = @idmal)

			end

			select @id = min(id) from inserted where id > @id
			end
			GO
			/****** Object:  Trigger [dbo].[menfetelave]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE trigger [dbo].[menfetelave]
			on [dbo].[malhereket]
			after insert 
			as

			declare @id int
			declare @idqaimetipi int
			declare @idmal int
			declare @menfetqiymet numeric(16,3)
			declare @giren numeric(16,3)
			declare @cixan numeric(16,3)
			declare @endrimsonracixanqiymet numeric(16,3)
			declare @tarix1  date
			declare @saat datetime
			select @id=id from inserted
			select @idmal=idmal from inserted
			select @idqaimetipi=idqaimetipi from inserted
			select @menfetqiymet=menfetqiymet from inserted
			select @giren=giren from inserted
			select @cixan=cixan from inserted
			select @endrimsonracixanqiymet=endrimsonracixanqiymet from inserted
			select @tarix1=tarix1 from inserted
			select @saat=saat from inserted



			--SELECT @kompad=@@SERVERNAME from inserted
			if @idqaimetipi=5
			begin

			INSERT INTO Menfeet
									 (idmalhereket,tarix,saat,menfetqiymet,satilanqiymet,cixanmiqdar,idmehsul,idmenfettipi)
			VALUES        (@id,@tarix1,@saat,@menfetqiymet,@endrimsonracixanqiymet,@cixan,@idmal,5)
			end

			if @idqaimetipi=15
			begin

			INSERT INTO Menfeet
									 (idmalhereket,tarix,saat,menfetqiymet,satilanqiymet,cixanmiqdar,idmehsul,idmenfettipi)
			VALUES        (@id,@tarix1,@saat,@menfetqiymet,@endrimsonracixanqiymet,@cixan,@idmal,15)
			end

			if @idqaimetipi=6
			begin

			INSERT INTO Menfeet
									 (idmalhereket,tarix,saat,menfetqiymet,satilanqiymet,cixanmiqdar,idmehsul,idmenfettipi)
			VALUES        (@id,@tarix1,@saat,@menfetqiymet,@endrimsonracixanqiymet,@giren,@idmal,6)
			end

			if @idqaimetipi=16
			begin

			INSERT INTO Menfeet
									 (idmalhereket,tarix,saat,menfetqiymet,satilanqiymet,cixanmiqdar,idmehsul,idmenfettipi)
			VALUES        (@id,@tarix1,@saat,@menfetqiymet,@endrimsonracixanqiymet,@giren,@idmal,16)
			end

			GO
			/****** Object:  Trigger [dbo].[mehsulilkqaliq]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			create trigger [dbo].[mehsulilkqaliq]
			on [dbo].[mehsul]
			after insert 
			as
			declare @id int
			declare @idqaimetip int
			declare @ilkqaliq numeric(18,3)
			declare @idcari int
			declare @idistifadeci int=0
			declare @idemekdas int
			declare @idherekettip int
			declare @gorunenmebleg int
			declare @mehsul nvarchar(200)
			declare @barkod nvarchar(100)
			declare @idkart int=0
			declare @qeydler nvarchar(200)
			declare @idodenistip int=0
			declare @idkassa int=0
			declare @tarix1  date
			declare @tarix2 date
			declare @saat datetime
			declare @nomre nvarchar(50)
			declare @yekunmebleg numeric(16,2)
			select @id=id from inserted
			select @tarix1=GETDATE() from inserted
			select @tarix2=GETDATE() from inserted
			select @saat=GETDATE() from inserted
			select @idcari=0 from inserted
			select @idistifadeci=1 from inserted
			select @idkart=0 from inserted
			select @ilkqaliq=ilkqaliq from inserted
			select @mehsul=mehsul from inserted
			select @barkod=barkod from inserted
			select @qeydler='""İlk sayım qalıq miqdar""' from inserted


			--SELECT @kompad =@@SERVERNAME from inserted

			if @ilkqaliq>0
			begin
			INSERT INTO malhereket
									 (idmal, giren, cixan, tarix1, tarix2, saat, idistifadeci, idqaimetipi, mehsulad, barkod)
			VALUES(@id, @ilkqaliq,0, @tarix1, @tarix2, @saat,1,13, @mehsul, @barkod)


			end

			if @ilkqaliq<0
			begin
			INSERT INTO malhereket

									 (idmal, cixan, giren, tarix1, tarix2, saat, idistifadeci, idqaimetipi, mehsulad, barkod)
			VALUES(@id, -@ilkqaliq,0, @tarix1, @tarix2, @saat,1,14, @mehsul, @barkod)


			end

			GO
			/****** Object:  Trigger [dbo].[bonushereketlere_elave]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE trigger[dbo].[bonushereketlere_elave] on[dbo].[Qaimeler]
						after insert
			as 
			declare @id int
			declare @idqaimetip int
			declare @idistifadeci int
			declare @idkassa int
			declare @idkart int
			declare @bonusodeme decimal (16,3)
			declare @tarix1  date
			declare @bonusfaiz decimal (16,3)
			declare @saat datetime
			declare @idbonustip int
			declare @yekunmebleg decimal (16,3)
			declare @hesablananbons decimal (16,3)
			declare @girenbonus decimal (16,3)
			declare @cixanbonus decimal (16,3)
			select @id = id from inserted
			select @bonusfaiz = bonusfaiz from inserted
			select @idqaimetip = idqaimetip from inserted
			select @bonusodeme = bonusodeme from inserted
			select @idbonustip = 1 from inserted
			select @idistifadeci = idistifadeci from inserted
			select @idkassa = idkassa from inserted
			select @idkart = idkart from inserted
			select @tarix1 = tarix1 from inserted
			select @saat = saat from inserted
			select @yekunmebleg = yekunmebleg from inserted
			--select @girenbonus = @yekunmebleg * @bonusfaiz / 100 from inserted
			select @cixanbonus = @yekunmebleg * @bonusfaiz / 100 from inserted

			select @hesablananbons = @yekunmebleg - @bonusodeme from inserted
			--SELECT @kompad =@@SERVERNAME from inserted
			 select @girenbonus=@hesablananbons* @bonusfaiz/100 from inserted


			if @idkart>0

			if @idqaimetip=5 and @bonusodeme = 0
			begin
			INSERT INTO Katbonushereket
									 (idbonustip, idkart, idhereket, tarix, saat, girenbonus, idistifadeci, idkassa, cixanbonus)
			VALUES(1, @idkart, @id, @tarix1, @saat, @girenbonus, @idistifadeci, @idkassa,0)

			end


			if @idqaimetip=5 and @bonusodeme>0

			begin

			INSERT INTO Katbonushereket
									 (idbonustip, idkart, idhereket, tarix, saat, cixanbonus, idistifadeci, idkassa, girenbonus)
			VALUES(3, @idkart, @id, @tarix1, @saat, @bonusodeme, @idistifadeci, @idkassa,0)


			INSERT INTO Katbonushereket
									 (idbonustip, idkart, idhereket, tarix, saat, girenbonus, idistifadeci, idkassa, cixanbonus)
			VALUES(1, @idkart, @id, @tarix1, @saat, @girenbonus, @idistifadeci, @idkassa,0)



			end


			if @idkart>0

			if @idqaimetip=6 and @bonusodeme = 0

			begin



			INSERT INTO Katbonushereket
									 (idbonustip, idkart, idhereket, tarix, saat, cixanbonus, idistifadeci, idkassa, girenbonus)
			VALUES(2, @idkart, @id, @tarix1, @saat, @cixanbonus, @idistifadeci, @idkassa,0)

			end

			--if @idqaimetip=6 and @bonusodeme>0

			--begin

			--INSERT INTO Katbonushereket
			--                         (idbonustip, idkart, idhereket, tarix, saat, girenbonus, idistifadeci, idkassa, cixanbonus)
			--VALUES(4, @idkart, @id, @tarix1, @saat, @bonusodeme, @idistifadeci, @idkassa,0)


			--INSERT INTO Katbonushereket
			--                         (idbonustip, idkart, idhereket, tarix, saat, cixanbonus, idistifadeci, idkassa, girenbonus)
			--VALUES(2, @idkart, @id, @tarix1, @saat, @cixanbonus, @idistifadeci, @idkassa,0)

			--end

			GO
			/****** Object:  Trigger [dbo].[hereketeelaveet]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TRIGGER[dbo].[hereketeelaveet]
					on[dbo].[Qaimeler]
					after insert
			as
			declare @id int
			declare @idqaimetip int
			declare @nagdodeme numeric(16,3)
			declare @kreditodeme numeric(16,3)
			declare @bonusodeme numeric(16,3)
			declare @endiimmebleg numeric(16,3)
			declare @idcari int
			declare @idistifadeci int=0
			declare @idemekdas int
			declare @idherekettip int
			declare @gorunenmebleg int
			declare @idkart int=0
			declare @idambar int=0
			declare @idodenistip int=0
			declare @idkassa int=0
			declare @tarix1  date
			declare @tarix2 date
			declare @saat datetime
			declare @nomre nvarchar(50)
			declare @yekunmebleg numeric(16,3)
			select @id = id from inserted
			select @idcari = idcari from inserted
			select @idistifadeci = idistifadeci from inserted
			select @idkart = idkart from inserted
			select @tarix1 = tarix1 from inserted
			select @tarix2 = tarix2 from inserted
			select @saat = saat from inserted
			select @nomre = nomre from inserted
			select @idambar = idambar from inserted
			select @yekunmebleg = yekunmebleg from inserted
			select @endiimmebleg = endirim from inserted
			select @nagdodeme = nagdodeme from inserted
			select @bonusodeme = bonusodeme from inserted
			select @kreditodeme = kreditodeme from inserted
			select @idemekdas = idemekdas from inserted
			select @idkassa = idkassa from inserted
			select @idqaimetip = idqaimetip from inserted
			select @idodenistip = idodenistip from inserted

			--SELECT @kompad =@@SERVERNAME from inserted




			if @idqaimetip=1
			begin
			INSERT INTO hereketler
									 (idqaime, tarix1, tarix2, saat, medaxil, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart, idambar)
			VALUES(@id, @tarix1, @tarix2, @saat, @yekunmebleg, @yekunmebleg, @idistifadeci,1, @idcari, @nomre, @idemekdas, @idkassa, @idkart, @idambar)

			end
			if @idqaimetip=2
			begin
			INSERT INTO hereketler
									 (idqaime, tarix1, tarix2, saat, mexaric, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart, idambar)
			VALUES(@id, @tarix1, @tarix2, @saat, @yekunmebleg, @yekunmebleg, @idistifadeci,1015, @idcari, @nomre, @idemekdas, @idkassa, @idkart, @idambar)

			end

			if @idqaimetip=3
			begin
			INSERT INTO hereketler
									 (idqaime, tarix1, tarix2, saat, mexaric, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart, idambar)
			VALUES(@id, @tarix1, @tarix2, @saat, @yekunmebleg, @yekunmebleg, @idistifadeci,2, @idcari, @nomre, @idemekdas, @idkassa, @idkart, @idambar)

			end


			if @idqaimetip=4
			begin
			INSERT INTO hereketler
									 (idqaime, tarix1, tarix2, saat, medaxil, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart, idambar)
			VALUES(@id, @tarix1, @tarix2, @saat, @yekunmebleg, @yekunmebleg, @idistifadeci,1, @idcari, @nomre, @idemekdas, @idkassa, @idkart, @idambar)

			end

			if @idqaimetip=5
			begin
			INSERT INTO hereketler
									 (idqaime, tarix1, tarix2, saat, mexaric, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart)
			VALUES(@id, @tarix1, @tarix2, @saat, @yekunmebleg, @yekunmebleg, @idistifadeci,2, @idcari, @nomre, @idemekdas, @idkassa, @idkart)




			if @nagdodeme>0
			--begin
			INSERT INTO hereketler
									 (idqaime, idodeme, tarix1, tarix2, saat, medaxil, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart)
			VALUES(@id,1, @tarix1, @tarix2, @saat, @nagdodeme, @nagdodeme, @idistifadeci,3, @idcari, @nomre, @idemekdas, @idkassa, @idkart)



			if @kreditodeme>0

			INSERT INTO hereketler
									 (idqaime, idodeme, tarix1, tarix2, saat, medaxil, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart)
			VALUES(@id,2, @tarix1, @tarix2, @saat, @kreditodeme, @kreditodeme, @idistifadeci,3, @idcari, @nomre, @idemekdas, @idkassa, @idkart)



			if @bonusodeme>0

			INSERT INTO hereketler
									 (idqaime, idodeme, tarix1, tarix2, saat, medaxil, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart)
			VALUES(@id,3, @tarix1, @tarix2, @saat, @bonusodeme, @bonusodeme, @idistifadeci,3, @idcari, @nomre, @idemekdas, @idkassa, @idkart)


			end

			if @idqaimetip=6
			begin
			INSERT INTO hereketler
									 (idqaime, tarix1, tarix2, saat, medaxil, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart)
			VALUES(@id, @tarix1, @tarix2, @saat, @yekunmebleg, @yekunmebleg, @idistifadeci,1016, @idcari, @nomre, @idemekdas, @idkassa, @idkart)




			if @nagdodeme>0
			--begin
			INSERT INTO hereketler
									 (idqaime, idodeme, tarix1, tarix2, saat, mexaric, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart)
			VALUES(@id,1, @tarix1, @tarix2, @saat, @nagdodeme, @nagdodeme, @idistifadeci,4, @idcari, @nomre, @idemekdas, @idkassa, @idkart)


			if @kreditodeme>0
			--begin
			INSERT INTO hereketler
									 (idqaime, idodeme, tarix1, tarix2, saat, mexaric, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart)
			VALUES(@id,2, @tarix1, @tarix2, @saat, @kreditodeme, @kreditodeme, @idistifadeci,4, @idcari, @nomre, @idemekdas, @idkassa, @idkart)

			if @bonusodeme>0
			--begin
			INSERT INTO hereketler
									 (idqaime, idodeme, tarix1, tarix2, saat, mexaric, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart)
			VALUES(@id,3, @tarix1, @tarix2, @saat, @bonusodeme, @bonusodeme, @idistifadeci,4, @idcari, @nomre, @idemekdas, @idkassa, @idkart)

			end
			GO
			/****** Object:  Trigger [dbo].[hereketupdate]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TRIGGER[dbo].[hereketupdate]
					on[dbo].[Qaimeler]
					after update
			as
			declare @id int
			declare @idqaimetip int
			declare @nagdodeme numeric(16,3)
			declare @kreditodeme numeric(16,3)
			declare @bonusodeme numeric(16,3)
			declare @endiimmebleg numeric(16,3)
			declare @idcari int
			declare @idistifadeci int=0
			declare @idemekdas int
			declare @idherekettip int
			declare @gorunenmebleg int
			declare @idkart int=0
			declare @idambar int=0
			declare @idodenistip int=0
			declare @idkassa int=0
			declare @tarix1  date
			declare @tarix2 date
			declare @saat datetime
			declare @nomre nvarchar(50)
			declare @yekunmebleg numeric(16,3)
			select @id = id from inserted
			select @idcari = idcari from inserted
			select @idistifadeci = idistifadeci from inserted
			select @idkart = idkart from inserted
			select @tarix1 = tarix1 from inserted
			select @tarix2 = tarix2 from inserted
			select @saat = saat from inserted
			select @nomre = nomre from inserted
			select @idambar = idambar from inserted
			select @yekunmebleg = yekunmebleg from inserted
			select @endiimmebleg = endirim from inserted
			select @nagdodeme = nagdodeme from inserted
			select @bonusodeme = bonusodeme from inserted
			select @kreditodeme = kreditodeme from inserted
			select @idemekdas = idemekdas from inserted
			select @idkassa = idkassa from inserted
			select @idqaimetip = idqaimetip from inserted
			select @idodenistip = idodenistip from inserted

			--SELECT @kompad =@@SERVERNAME from inserted




			if @idqaimetip=1
			begin
			update hereketler
			set


										idqaime=@id, tarix1=@tarix1,tarix2=@tarix2,saat=@saat,medaxil=@yekunmebleg,gorunenmebleg=@yekunmebleg,idistifadeci=@idistifadeci,idcari=@idcari,nomre=@nomre,idmenecer=@idemekdas,idkassa=@idkassa,idkart=@idkart,idambar=@idambar


			WHERE(idqaime = @id)

			end
			if @idqaimetip=2
			begin
			update hereketler
			set


										   idqaime=@id,  tarix1=@tarix1,tarix2=@tarix2,saat=@saat,mexaric=@yekunmebleg,gorunenmebleg=@yekunmebleg,idistifadeci=@idistifadeci,idcari=@idcari,nomre=@nomre,idmenecer=@idemekdas,idkassa=@idkassa,idkart=@idkart,idambar=@idambar


			WHERE(idqaime = @id)

			end

			if @idqaimetip=3
			begin
			update hereketler
			set


										   idqaime=@id,  tarix1=@tarix1,tarix2=@tarix2,saat=@saat,mexaric=@yekunmebleg,gorunenmebleg=@yekunmebleg,idistifadeci=@idistifadeci,idcari=@idcari,nomre=@nomre,idmenecer=@idemekdas,idkassa=@idkassa,idkart=@idkart,idambar=@idambar


			WHERE(idqaime = @id)

			end


			if @idqaimetip=4
			begin
			update hereketler
			set


										 tarix1=@tarix1,tarix2=@tarix2,saat=@saat,medaxil=@yekunmebleg,gorunenmebleg=@yekunmebleg,idistifadeci=@idistifadeci,idcari=@idcari,nomre=@nomre,idmenecer=@idemekdas,idkassa=@idkassa,idkart=@idkart,idambar=@idambar


			WHERE(idqaime = @id)

			end


			GO
			/****** Object:  Trigger [dbo].[qaimetoplamelave]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO
			CREATE TRIGGER[dbo].[qaimetoplamelave]
					on[dbo].[Qaimeler]
					after insert 
			as
			declare @id int
			declare @idqaimetip int
			declare @nagdodeme numeric(16,3)
			declare @kreditodeme numeric(16,3)
			declare @bonusodeme numeric(16,3)
			declare @endiimmebleg numeric(16,3)
			declare @idcari int
			declare @idistifadeci int=0
			declare @idemekdas int
			declare @idherekettip int
			declare @gorunenmebleg int
			declare @idkart int=0
			declare @idodenistip int=0
			declare @idkassa int=0
			declare @tarix1  date
			declare @tarix2 date
			declare @saat datetime
			declare @nomre nvarchar(50)
			declare @yekunmebleg numeric(16,3)
			declare @mebleg numeric(16,3)
			declare @edvtoplam numeric(16,3)
			select @id = id from inserted
			select @idcari = idcari from inserted
			select @idistifadeci = idistifadeci from inserted
			select @idkart = idkart from inserted
			select @tarix1 = tarix1 from inserted
			select @tarix2 = tarix2 from inserted
			select @saat = saat from inserted
			select @nomre = nomre from inserted
			select @yekunmebleg = yekunmebleg from inserted
			select @edvtoplam = edvtoplam from inserted
			select @mebleg = mebleg from inserted
			select @endiimmebleg = endirim from inserted
			select @nagdodeme = nagdodeme from inserted
			select @bonusodeme = bonusodeme from inserted
			select @kreditodeme = kreditodeme from inserted
			select @idemekdas = idemekdas from inserted
			select @idkassa = idkassa from inserted
			select @idqaimetip = idqaimetip from inserted
			select @idodenistip = idodenistip from inserted

			--SELECT @kompad =@@SERVERNAME from inserted


			if @idqaimetip=3
			begin

			INSERT INTO Qaimetoplamlar
									 (idqaime, tarix, smebleg, idistifadeci, idqaimetip, idkassa, senmebleg, syekunmebleg, sedvmebleg)
			VALUES(@id, @tarix1, @mebleg, @idistifadeci,3, @idkassa, @endiimmebleg, @yekunmebleg, @edvtoplam)

			end

			if @idqaimetip=4
			begin

			INSERT INTO Qaimetoplamlar
									 (idqaime, tarix, ismebleg, idistifadeci, idqaimetip, idkassa, ienmebleg, iyekunmebleg, iedvmebleg)
			VALUES(@id, @tarix1, @mebleg, @idistifadeci,4, @idkassa, @endiimmebleg, @yekunmebleg, @edvtoplam)
			end


			if @idqaimetip=5
			begin

			INSERT INTO Qaimetoplamlar
									 (idqaime, tarix, smebleg, idistifadeci, idqaimetip, idkassa, senmebleg, syekunmebleg, sedvmebleg)
			VALUES(@id, @tarix1, @mebleg, @idistifadeci,5, @idkassa, @endiimmebleg, @yekunmebleg, @edvtoplam)


			end

			if @idqaimetip=15
			begin

			INSERT INTO Qaimetoplamlar
									 (idqaime, tarix, smebleg, idistifadeci, idqaimetip, idkassa, senmebleg, syekunmebleg, sedvmebleg)
			VALUES(@id, @tarix1, @mebleg, @idistifadeci,5, @idkassa, @endiimmebleg, @yekunmebleg, @edvtoplam)


			end

			if @idqaimetip=6
			begin

			INSERT INTO Qaimetoplamlar
									 (idqaime, tarix, ismebleg, idistifadeci, idqaimetip, idkassa, ienmebleg, iyekunmebleg, iedvmebleg)
			VALUES(@id, @tarix1, @mebleg, @idistifadeci,6, @idkassa, @endiimmebleg, @yekunmebleg, @edvtoplam)

			end

			if @idqaimetip=16
			begin

			INSERT INTO Qaimetoplamlar
									 (idqaime, tarix, ismebleg, idistifadeci, idqaimetip, idkassa, ienmebleg, iyekunmebleg, iedvmebleg)
			VALUES(@id, @tarix1, @mebleg, @idistifadeci,6, @idkassa, @endiimmebleg, @yekunmebleg, @edvtoplam)

			end




			GO
			/****** Object:  Trigger [dbo].[qaimetoplamupdate]    Script Date: 2/28/2023 12:36:49 AM ******/
			SET ANSI_NULLS ON
			GO
			SET QUOTED_IDENTIFIER ON
			GO

			CREATE TRIGGER[dbo].[qaimetoplamupdate]
					on[dbo].[Qaimeler]
					after update
			as
			declare @id int
			declare @idqaimetip int
			declare @nagdodeme numeric(16,3)
			declare @kreditodeme numeric(16,3)
			declare @bonusodeme numeric(16,3)
			declare @endiimmebleg numeric(16,3)
			declare @idcari int
			declare @idistifadeci int=0
			declare @idemekdas int
			declare @idherekettip int
			declare @gorunenmebleg int
			declare @idkart int=0
			declare @idodenistip int=0
			declare @idkassa int=0
			declare @tarix1  date
			declare @tarix2 date
			declare @saat datetime
			declare @nomre nvarchar(50)
			declare @yekunmebleg numeric(16,3)
			declare @mebleg numeric(16,3)
			declare @edvtoplam numeric(16,3)
			select @id = id from inserted
			select @idcari = idcari from inserted
			select @idistifadeci = idistifadeci from inserted
			select @idkart = idkart from inserted
			select @tarix1 = tarix1 from inserted
			select @tarix2 = tarix2 from inserted
			select @saat = saat from inserted
			select @nomre = nomre from inserted
			select @yekunmebleg = yekunmebleg from inserted
			select @edvtoplam = edvtoplam from inserted
			select @mebleg = mebleg from inserted
			select @endiimmebleg = endirim from inserted
			select @nagdodeme = nagdodeme from inserted
			select @bonusodeme = bonusodeme from inserted
			select @kreditodeme = kreditodeme from inserted
			select @idemekdas = idemekdas from inserted
			select @idkassa = idkassa from inserted
			select @idqaimetip = idqaimetip from inserted
			select @idodenistip = idodenistip from inserted

			--SELECT @kompad =@@SERVERNAME from inserted


			if @idqaimetip=3
			begin

			update Qaimetoplamlar

			set
			tarix=@tarix1,smebleg=@mebleg,idistifadeci=@idistifadeci,idqaimetip=@idqaimetip,idkassa=@idkassa, senmebleg=@endiimmebleg,syekunmebleg=@yekunmebleg,sedvmebleg=@edvtoplam

			WHERE(idqaime = @id)

			end

			if @idqaimetip=4
			begin

			update Qaimetoplamlar

			set
			tarix=@tarix1,ismebleg=@mebleg,idistifadeci=@idistifadeci,idqaimetip=@idqaimetip,idkassa=@idkassa, ienmebleg=@endiimmebleg,iyekunmebleg=@yekunmebleg,iedvmebleg=@edvtoplam

			WHERE(idqaime = @id)

			end


			if @idqaimetip=5
			begin

			update Qaimetoplamlar

			set
			tarix=@tarix1,smebleg=@mebleg,idistifadeci=@idistifadeci,idqaimetip=@idqaimetip,idkassa=@idkassa, senmebleg=@endiimmebleg,syekunmebleg=@yekunmebleg,sedvmebleg=@edvtoplam

			WHERE(idqaime = @id)

			end


			if @idqaimetip=15
			begin

			update Qaimetoplamlar

			set
			tarix=@tarix1,smebleg=@mebleg,idistifadeci=@idistifadeci,idqaimetip=@idqaimetip,idkassa=@idkassa, senmebleg=@endiimmebleg,syekunmebleg=@yekunmebleg,sedvmebleg=@edvtoplam

			WHERE(idqaime = @id)
			end

			if @idqaimetip=16
			begin

			update Qaimetoplamlar

			set
			tarix=@tarix1,ismebleg=@mebleg,idistifadeci=@idistifadeci,idqaimetip=@idqaimetip,idkassa=@idkassa, ienmebleg=@endiimmebleg,iyekunmebleg=@yekunmebleg,iedvmebleg=@edvtoplam

			WHERE(idqaime = @id)

			end

			GO




			ALTER DATABASE[{0}] SET READ_WRITE
			GO

			";
		/// <summary>
		/// This seed data must run after the schema script, because every INSERT targets its
		/// tables. The SET IDENTITY_INSERT ON/OFF pairs keep fixed ids, such as Qaimetipler 1, 5, 6
		/// and 13 to 16, that the views and triggers compare against. SQL Server allows only one
		/// table per session to have it ON, hence each OFF before the next ON. The ambarlar insert
		/// fires the trigger yukle, which adds a cariler row; the DELETE and RESEED that follow
		/// clear it so the retail customer gets id 1. DBUpdateVersion gets ID 0, the only value
		/// CK_T1_Locked accepts, and DBversion 8.
		/// </summary>
		private static string SqlScriptTemplate_CreateDbContentCommand = @"
SET IDENTITY_INSERT [dbo].[ambarlar] ON 

GO
INSERT [dbo].[ambarlar] ([id], [kodu], [ambarad], [qeydler], [nomre]) VALUES (1, N'1', N'Əsas Ambar', NULL, NULL)
GO
SET IDENTITY_INSERT [dbo].[ambarlar] OFF
GO
SET IDENTITY_INSERT [dbo].[Ayar] ON 

GO
INSERT [dbo].[Ayar] ([id], [stokkod], [ean13], [ean8], [kgdepartament], [eddepartament], [sabitedv], [plu], [alisno], [alisqaytar], [satisno], [satisqaytar], [medaxilno], [mexaricno], [carikodno], [perakendetoplama], [bitenmehsul], [miqdarqaliq], [perakendeqebzno], [celdsatis], [celdsatisqaytar], [perakendebarkod], [ferqliodemeaktiv], [saticibaslamakod]) VALUES (2, N'1001', N'2600000000004', N'26000005', CAST(27 AS Numeric(18, 0)), CAST(24 AS Numeric(18, 0)), CAST(0 AS Numeric(18, 0)), CAST(1 AS Numeric(18, 0)), CAST(2 AS Numeric(18, 0)), CAST(1 AS Numeric(18, 0)), CAST(4 AS Numeric(18, 0)), CAST(2 AS Numeric(18, 0)), CAST(2 AS Numeric(18, 0)), CAST(3 AS Numeric(18, 0)), CAST(1001 AS Numeric(18, 0)), 1, NULL, NULL, CAST(27 AS Numeric(18, 0)), NULL, NULL, N'2500000000027', 1, CAST(23900001 AS Numeric(18, 0)))
GO
SET IDENTITY_INSERT [dbo].[Ayar] OFF
GO


SET IDENTITY_INSERT [dbo].[cariqrublar] ON 

GO
INSERT [dbo].[cariqrublar] ([id], [qrubad]) VALUES (1, N'Ümumi')
GO
INSERT [dbo].[cariqrublar] ([id], [qrubad]) VALUES (2, N'Firma')
GO
INSERT [dbo].[cariqrublar] ([id], [qrubad]) VALUES (3, N'QRUB')
GO
SET IDENTITY_INSERT [dbo].[cariqrublar] OFF
GO
INSERT [dbo].[DBUpdateVersion] ([ID], [DBversion]) VALUES (0, 8)
GO
SET IDENTITY_INSERT [dbo].[herekettipler] ON 

GO
INSERT [dbo].[herekettipler] ([id], [herekettip]) VALUES (1, N'Alış')
GO
INSERT [dbo].[herekettipler] ([id], [herekettip]) VALUES (2, N'Kassa Satış')
GO
INSERT [dbo].[herekettipler] ([id], [herekettip]) VALUES (3, N'Kassa satış mədaxil')
GO
INSERT [dbo].[herekettipler] ([id], [herekettip]) VALUES (4, N'Kassa satış ödəniş')
GO
INSERT [dbo].[herekettipler] ([id], [herekettip]) VALUES (9, N'Kassa Pul Köcürmə')
GO
INSERT [dbo].[herekettipler] ([id], [herekettip]) VALUES (10, N'Kassa Pul Qəbul')
GO
INSERT [dbo].[herekettipler] ([id], [herekettip]) VALUES (1009, N'Partnyordan Mədaxil')
GO
INSERT [dbo].[herekettipler] ([id], [herekettip]) VALUES (1010, N'Partnyora ödəniş')
GO
INSERT [dbo].[herekettipler] ([id], [herekettip]) VALUES (1011, N'Kassaya mədaxil')
GO
INSERT [dbo].[herekettipler] ([id], [herekettip]) VALUES (1012, N'Kassadan ödəniş')
GO
INSERT [dbo].[herekettipler] ([id], [herekettip]) VALUES (1013, N'Əvvəldən borcludur')
GO
INSERT [dbo].[herekettipler] ([id], [herekettip]) VALUES (1014, N'Əvvəldən alacaqlıdır')
GO
INSERT [dbo].[herekettipler] ([id], [herekettip]) VALUES (1015, N'Alış Qaytarma')
GO
INSERT [dbo].[herekettipler] ([id], [herekettip]) VALUES (1016, N'Satış Qaytarma')
GO
SET IDENTITY_INSERT [dbo].[herekettipler] OFF
GO
SET IDENTITY_INSERT [dbo].[istifadeciler] ON 

GO
INSERT [dbo].[istifadeciler] ([id], [istifadeci], [parol], [adsoyad], [qeydtarix], [aktiv], [pinkod], [idambar], [idkassa]) VALUES (1, N'Admin', N'1234', N'admin', CAST(N'2020-04-06' AS Date), 1, N'1234      ', 1, 1)
GO
SET IDENTITY_INSERT [dbo].[istifadeciler] OFF
GO
SET IDENTITY_INSERT [dbo].[Kartbonustipler] ON 

GO
INSERT [dbo].[Kartbonustipler] ([id], [bonustip]) VALUES (1, N'Qazanılan Bonus')
GO
INSERT [dbo].[Kartbonustipler] ([id], [bonustip]) VALUES (2, N'Geri Alınan ')
GO
INSERT [dbo].[Kartbonustipler] ([id], [bonustip]) VALUES (3, N'Xərclənən Bonus')
GO
SET IDENTITY_INSERT [dbo].[Kartbonustipler] OFF
GO
SET IDENTITY_INSERT [dbo].[kassalar] ON 

GO
INSERT [dbo].[kassalar] ([id], [kassakod], [kassaad], [qeydler], [kassanomre]) VALUES (1, N'00001', N'Kassa 1', NULL, NULL)
GO
INSERT [dbo].[kassalar] ([id], [kassakod], [kassaad], [qeydler], [kassanomre]) VALUES (2, N'00002', N'Kassa 2', NULL, NULL)
GO
SET IDENTITY_INSERT [dbo].[kassalar] OFF
GO
SET IDENTITY_INSERT [dbo].[malherekettip] ON 

GO
INSERT [dbo].[malherekettip] ([id], [malherekettip]) VALUES (1, N'Alış')
GO
INSERT [dbo].[malherekettip] ([id], [malherekettip]) VALUES (2, N'Satış')
GO
INSERT [dbo].[malherekettip] ([id], [malherekettip]) VALUES (3, N'Alışı qaytarma')
GO
INSERT [dbo].[malherekettip] ([id], [malherekettip]) VALUES (4, N'Satışı Qaytarma')
GO
INSERT [dbo].[malherekettip] ([id], [malherekettip]) VALUES (5, N'Kassa Satış')
GO
INSERT [dbo].[malherekettip] ([id], [malherekettip]) VALUES (6, N'Kassa satış qaytarma')
GO
INSERT [dbo].[malherekettip] ([id], [malherekettip]) VALUES (7, N'Servis ')
GO
INSERT [dbo].[malherekettip] ([id], [malherekettip]) VALUES (8, N'Qaiməsiz Giriş')
GO
INSERT [dbo].[malherekettip] ([id], [malherekettip]) VALUES (9, N'Qaiməsiz Çıxış')
GO
INSERT [dbo].[malherekettip] ([id], [malherekettip]) VALUES (15, N'Satış Faktura')
GO
INSERT [dbo].[malherekettip] ([id], [malherekettip]) VALUES (16, N'Satış Qaytarma ')
GO
SET IDENTITY_INSERT [dbo].[malherekettip] OFF
GO
SET IDENTITY_INSERT [dbo].[mehsulkateqroiya] ON 

GO
INSERT [dbo].[mehsulkateqroiya] ([id], [kateqoriyad]) VALUES (1, N'Ümumi')
GO
INSERT [dbo].[mehsulkateqroiya] ([id], [kateqoriyad]) VALUES (2, N'Magaza')
GO
INSERT [dbo].[mehsulkateqroiya] ([id], [kateqoriyad]) VALUES (3, N'Komputer')
GO
INSERT [dbo].[mehsulkateqroiya] ([id], [kateqoriyad]) VALUES (4, N'Aksesuar')
GO
INSERT [dbo].[mehsulkateqroiya] ([id], [kateqoriyad]) VALUES (5, N'fghfdgh')
GO
INSERT [dbo].[mehsulkateqroiya] ([id], [kateqoriyad]) VALUES (6, N'dehdul')
GO
SET IDENTITY_INSERT [dbo].[mehsulkateqroiya] OFF
GO
SET IDENTITY_INSERT [dbo].[mehsulolcu] ON 

GO
INSERT [dbo].[mehsulolcu] ([id], [olcu], [olcutipi]) VALUES (1, N'Ədəd', CAST(0 AS Numeric(18, 0)))
GO
INSERT [dbo].[mehsulolcu] ([id], [olcu], [olcutipi]) VALUES (2, N'Kg', CAST(1 AS Numeric(18, 0)))
GO
INSERT [dbo].[mehsulolcu] ([id], [olcu], [olcutipi]) VALUES (3, N'Litir', CAST(2 AS Numeric(18, 0)))
GO
INSERT [dbo].[mehsulolcu] ([id], [olcu], [olcutipi]) VALUES (4, N'Metr', CAST(3 AS Numeric(18, 0)))
GO
INSERT [dbo].[mehsulolcu] ([id], [olcu], [olcutipi]) VALUES (5, N'Ton', CAST(4 AS Numeric(18, 0)))
GO
INSERT [dbo].[mehsulolcu] ([id], [olcu], [olcutipi]) VALUES (6, N'Kisə', CAST(5 AS Numeric(18, 0)))
GO
INSERT [dbo].[mehsulolcu] ([id], [olcu], [olcutipi]) VALUES (7, N'Qutu', CAST(6 AS Numeric(18, 0)))
GO
SET IDENTITY_INSERT [dbo].[mehsulolcu] OFF
GO
SET IDENTITY_INSERT [dbo].[mehsulqrub] ON 

GO
INSERT [dbo].[mehsulqrub] ([id], [qrubad]) VALUES (1, N'Ümumi')
GO
INSERT [dbo].[mehsulqrub] ([id], [qrubad]) VALUES (2, N'Araqlar1')
GO
INSERT [dbo].[mehsulqrub] ([id], [qrubad]) VALUES (3, N'Ickiler')
GO
INSERT [dbo].[mehsulqrub] ([id], [qrubad]) VALUES (4, N'siqaret')
GO
INSERT [dbo].[mehsulqrub] ([id], [qrubad]) VALUES (5, N'corek')
GO
INSERT [dbo].[mehsulqrub] ([id], [qrubad]) VALUES (6, N'şiriniyyat')
GO
INSERT [dbo].[mehsulqrub] ([id], [qrubad]) VALUES (7, N'xirdavat')
GO
INSERT [dbo].[mehsulqrub] ([id], [qrubad]) VALUES (8, N'caylar')
GO
INSERT [dbo].[mehsulqrub] ([id], [qrubad]) VALUES (9, N'geyim')
GO
INSERT [dbo].[mehsulqrub] ([id], [qrubad]) VALUES (10, N'et mehsullar')
GO
INSERT [dbo].[mehsulqrub] ([id], [qrubad]) VALUES (11, N'meyve')
GO
INSERT [dbo].[mehsulqrub] ([id], [qrubad]) VALUES (12, N'ayaqqabi')
GO
INSERT [dbo].[mehsulqrub] ([id], [qrubad]) VALUES (13, N'aksesuar')
GO
INSERT [dbo].[mehsulqrub] ([id], [qrubad]) VALUES (14, N'ic geyim')
GO
INSERT [dbo].[mehsulqrub] ([id], [qrubad]) VALUES (15, N'kisi geyimleri')
GO
INSERT [dbo].[mehsulqrub] ([id], [qrubad]) VALUES (16, N'usaq geyimleri')
GO
INSERT [dbo].[mehsulqrub] ([id], [qrubad]) VALUES (17, N'telefon')
GO
INSERT [dbo].[mehsulqrub] ([id], [qrubad]) VALUES (18, N'Oyuncaqlar')
GO
INSERT [dbo].[mehsulqrub] ([id], [qrubad]) VALUES (19, N'frytfdy')
GO
INSERT [dbo].[mehsulqrub] ([id], [qrubad]) VALUES (20, N'mehdul')
GO
SET IDENTITY_INSERT [dbo].[mehsulqrub] OFF
GO
SET IDENTITY_INSERT [dbo].[odemetipler] ON 

GO
INSERT [dbo].[odemetipler] ([id], [odemetip]) VALUES (1, N'Nağd Ödəmə')
GO
INSERT [dbo].[odemetipler] ([id], [odemetip]) VALUES (2, N'Kart Ödəmə')
GO
INSERT [dbo].[odemetipler] ([id], [odemetip]) VALUES (3, N'Bonus ödəmə')
GO
INSERT [dbo].[odemetipler] ([id], [odemetip]) VALUES (4, N'Fərqli Ödəmə')
GO
SET IDENTITY_INSERT [dbo].[odemetipler] OFF
GO
SET IDENTITY_INSERT [dbo].[Qaimetipler] ON 

GO
INSERT [dbo].[Qaimetipler] ([id], [qaimetipi]) VALUES (1, N'Alış')
GO
INSERT [dbo].[Qaimetipler] ([id], [qaimetipi]) VALUES (2, N'Alış  Qaytama')
GO
INSERT [dbo].[Qaimetipler] ([id], [qaimetipi]) VALUES (3, N'Satış')
GO
INSERT [dbo].[Qaimetipler] ([id], [qaimetipi]) VALUES (4, N'Satış Qaytama')
GO
INSERT [dbo].[Qaimetipler] ([id], [qaimetipi]) VALUES (5, N'Kassa Satış')
GO
INSERT [dbo].[Qaimetipler] ([id], [qaimetipi]) VALUES (6, N'Kassa Qaytarma')
GO
INSERT [dbo].[Qaimetipler] ([id], [qaimetipi]) VALUES (13, N'Qaiməsiz Giriş')
GO
INSERT [dbo].[Qaimetipler] ([id], [qaimetipi]) VALUES (14, N'Qaiməsiz Çıxış')
GO
INSERT [dbo].[Qaimetipler] ([id], [qaimetipi]) VALUES (15, N'Satis Faktura')
GO
INSERT [dbo].[Qaimetipler] ([id], [qaimetipi]) VALUES (16, N'Satis Qaytarma Faktura')
GO
SET IDENTITY_INSERT [dbo].[Qaimetipler] OFF
GO
SET IDENTITY_INSERT [dbo].[Qebznomre] ON 

GO
INSERT [dbo].[Qebznomre] ([id], [qebznomre]) VALUES (1, N'1')
GO
SET IDENTITY_INSERT [dbo].[Qebznomre] OFF
GO
SET IDENTITY_INSERT [dbo].[selahiyetler] ON 

GO
INSERT [dbo].[selahiyetler] ([id], [idistifadeci], [carilerekran], [mehsulekran], [kassaekran], [psatis], [psimtina], [pendirim], [puserler], [piade], [pmiqdardeyis], [pqiymetdeyis], [pazaltma], [pcariyesatis], [pkassarapor], [pbonusodeme], [nbxreport], [psparametre], [pqiymetgor], [pqiymetgorqaliq], [deporaporgorme], [deposatissilme], [depoalissilme], [depoistifadecigorme], [depomiqdarduzelis], [palisqiymet], [deposatislargorme], [depokassagorme], [esassehfe], [alislar], [cariler]) VALUES (1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1)
GO
SET IDENTITY_INSERT [dbo].[selahiyetler] OFF
GO
SET IDENTITY_INSERT [dbo].[Silinmeparol] ON 

GO
INSERT [dbo].[Silinmeparol] ([id], [silparol]) VALUES (1, N'100')
GO
INSERT [dbo].[Silinmeparol] ([id], [silparol]) VALUES (2, N'101')
GO
SET IDENTITY_INSERT [dbo].[Silinmeparol] OFF
GO
SET IDENTITY_INSERT [dbo].[sirket] ON 

GO
INSERT [dbo].[sirket] ([id], [sirketad], [unvan], [tel1], [tel2], [selahiyetli], [voen]) VALUES (1, N'Müəsissə', NULL, NULL, NULL, NULL, NULL)
GO
SET IDENTITY_INSERT [dbo].[sirket] OFF
GO
SET IDENTITY_INSERT [dbo].[sonyenileme] ON 

GO
INSERT [dbo].[sonyenileme] ([id], [tarixsaat]) VALUES (1, CAST(N'2023-01-17 21:37:35.990' AS DateTime))
GO
SET IDENTITY_INSERT [dbo].[sonyenileme] OFF
GO
SET IDENTITY_INSERT [dbo].[teyyinatlar] ON 

GO
INSERT [dbo].[teyyinatlar] ([id], [idtipi], [teyinatad], [kodu], [qeyd]) VALUES (8, 1, N'Kassa satışdan mədaxil', NULL, N'kassa satis odenis')
GO
INSERT [dbo].[teyyinatlar] ([id], [idtipi], [teyinatad], [kodu], [qeyd]) VALUES (9, 6, N'Kassa satışda geri ödəniş ', NULL, N'kassa satis odenis')
GO
INSERT [dbo].[teyyinatlar] ([id], [idtipi], [teyinatad], [kodu], [qeyd]) VALUES (10, 2, N'Maliyyə Xərcləri', NULL, N'Kassa cixis')
GO
INSERT [dbo].[teyyinatlar] ([id], [idtipi], [teyinatad], [kodu], [qeyd]) VALUES (11, 2, N'Komunal Xərclər', NULL, N'Kassa cixis')
GO
INSERT [dbo].[teyyinatlar] ([id], [idtipi], [teyinatad], [kodu], [qeyd]) VALUES (12, 2, N'Rabitə Xərcləri', NULL, N'Kassa cixis')
GO
INSERT [dbo].[teyyinatlar] ([id], [idtipi], [teyinatad], [kodu], [qeyd]) VALUES (13, 2, N'Maaş Ödənişlər', NULL, N'Kassa cixis')
GO
INSERT [dbo].[teyyinatlar] ([id], [idtipi], [teyinatad], [kodu], [qeyd]) VALUES (14, 2, N'Digər Ödəmələr', NULL, N'Kassa cixis')
GO
INSERT [dbo].[teyyinatlar] ([id], [idtipi], [teyinatad], [kodu], [qeyd]) VALUES (15, 2, N'Banka ödəniş', NULL, N'Kassa cixis')
GO
INSERT [dbo].[teyyinatlar] ([id], [idtipi], [teyinatad], [kodu], [qeyd]) VALUES (16, 9, N'Kassa satış', NULL, N'kassa satis')
GO
INSERT [dbo].[teyyinatlar] ([id], [idtipi], [teyinatad], [kodu], [qeyd]) VALUES (17, 10, N'Kassa qaytarma', NULL, N'kassa qaytarma')
GO
INSERT [dbo].[teyyinatlar] ([id], [idtipi], [teyinatad], [kodu], [qeyd]) VALUES (18, 11, N'Məhsul alış qaiməsi', NULL, N'alis faktura')
GO
INSERT [dbo].[teyyinatlar] ([id], [idtipi], [teyinatad], [kodu], [qeyd]) VALUES (19, 12, N'Məhsulların partnyora qaytarılması', NULL, N'alis qaytarma faktura')
GO
INSERT [dbo].[teyyinatlar] ([id], [idtipi], [teyinatad], [kodu], [qeyd]) VALUES (20, 13, N'Məhsulların partnyora satışı', NULL, N'satis faktura')
GO
INSERT [dbo].[teyyinatlar] ([id], [idtipi], [teyinatad], [kodu], [qeyd]) VALUES (21, 14, N'Məhsulların partnyordan geri alınması', NULL, N'satis faktura geri qaytarma')
GO
INSERT [dbo].[teyyinatlar] ([id], [idtipi], [teyinatad], [kodu], [qeyd]) VALUES (22, 3, N'Borcun qaytarılması', NULL, N'cari medaxil qebzi')
GO
INSERT [dbo].[teyyinatlar] ([id], [idtipi], [teyinatad], [kodu], [qeyd]) VALUES (23, 3, N'Kredit aylıq ödənişi', NULL, N'cari medaxil qebzi')
GO
INSERT [dbo].[teyyinatlar] ([id], [idtipi], [teyinatad], [kodu], [qeyd]) VALUES (24, 3, N'Partnyordan borc almaq', NULL, N'cari medaxil qebzi')
GO
INSERT [dbo].[teyyinatlar] ([id], [idtipi], [teyinatad], [kodu], [qeyd]) VALUES (25, 3, N'Cari hesabdan mədaxil', NULL, N'cari medaxil qebzi')
GO
INSERT [dbo].[teyyinatlar] ([id], [idtipi], [teyinatad], [kodu], [qeyd]) VALUES (26, 3, N'Partnyordan ödəniş', NULL, N'cari medaxil qebzi')
GO
INSERT [dbo].[teyyinatlar] ([id], [idtipi], [teyinatad], [kodu], [qeyd]) VALUES (27, 4, N'Partnyora ödəniş', NULL, N'cari mexaric qebzi')
GO
INSERT [dbo].[teyyinatlar] ([id], [idtipi], [teyinatad], [kodu], [qeyd]) VALUES (28, 4, N'Borc verilməsi', NULL, N'cari mexaric qebzi')
GO
INSERT [dbo].[teyyinatlar] ([id], [idtipi], [teyinatad], [kodu], [qeyd]) VALUES (29, 4, N'Alış üçün ödəniş', NULL, N'cari mexaric qebzi')
GO
INSERT [dbo].[teyyinatlar] ([id], [idtipi], [teyinatad], [kodu], [qeyd]) VALUES (31, 4, N'Digər ödəniş', NULL, N'cari mexaric qebzi')
GO
INSERT [dbo].[teyyinatlar] ([id], [idtipi], [teyinatad], [kodu], [qeyd]) VALUES (32, 2, N'Yemək xərcləri', NULL, N'kassa cixis')
GO
INSERT [dbo].[teyyinatlar] ([id], [idtipi], [teyinatad], [kodu], [qeyd]) VALUES (33, 5, N'Kassaya mədaxil', NULL, N'kassaya giris')
GO
INSERT [dbo].[teyyinatlar] ([id], [idtipi], [teyinatad], [kodu], [qeyd]) VALUES (34, 5, N'Bankdan kassaya mədaxil', NULL, N'kassaya giris')
GO
INSERT [dbo].[teyyinatlar] ([id], [idtipi], [teyinatad], [kodu], [qeyd]) VALUES (35, 1, N'Digər kassaya pul köçürmə', NULL, N'kassa transfer')
GO
INSERT [dbo].[teyyinatlar] ([id], [idtipi], [teyinatad], [kodu], [qeyd]) VALUES (36, 1, N'Digər kassadan pul transferi', NULL, N'kassa transfer')
GO
INSERT [dbo].[teyyinatlar] ([id], [idtipi], [teyinatad], [kodu], [qeyd]) VALUES (37, 20, N'Əvvəlcədən Borcludur', NULL, N'evvelden borclu')
GO
INSERT [dbo].[teyyinatlar] ([id], [idtipi], [teyinatad], [kodu], [qeyd]) VALUES (38, 21, N'Əvvəlcədən Alacaqlıdır', NULL, N'evvelden alacaqli')
GO
INSERT [dbo].[teyyinatlar] ([id], [idtipi], [teyinatad], [kodu], [qeyd]) VALUES (39, 4, N'Borcu Qaytarmaq', NULL, NULL)
GO
INSERT [dbo].[teyyinatlar] ([id], [idtipi], [teyinatad], [kodu], [qeyd]) VALUES (40, NULL, N'dehdulu', NULL, NULL)
GO
SET IDENTITY_INSERT [dbo].[teyyinatlar] OFF
GO

DELETE FROM [dbo].[cariler]
GO

DBCC CHECKIDENT ('[dbo].[cariler]', RESEED, 0)
GO

SET IDENTITY_INSERT [dbo].[cariler] ON 

GO
INSERT [dbo].[cariler] ([id], [idqrub], [kodu], [cariad], [adsoyad], [firma], [tel1], [tel2], [email1], [email2], [unvan], [qeydler], [aktiv], [qeydtarix], [istifadeci], [satisqiymet2]) VALUES (1, 1, N'0001', N'Pərakəndə Müştəri1', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, 1)
GO
SET IDENTITY_INSERT [dbo].[cariler] OFF
GO


INSERT [dbo].[Months_Aze] ([code], [name]) VALUES (1, N'YANVAR')
GO
INSERT [dbo].[Months_Aze] ([code], [name]) VALUES (2, N'FEVRAL')
GO
INSERT [dbo].[Months_Aze] ([code], [name]) VALUES (3, N'MART')
GO
INSERT [dbo].[Months_Aze] ([code], [name]) VALUES (4, N'APREL')
GO
INSERT [dbo].[Months_Aze] ([code], [name]) VALUES (5, N'MAY')
GO
INSERT [dbo].[Months_Aze] ([code], [name]) VALUES (6, N'IYUN')
GO
INSERT [dbo].[Months_Aze] ([code], [name]) VALUES (7, N'IYUL')
GO
INSERT [dbo].[Months_Aze] ([code], [name]) VALUES (8, N'AVQUST')
GO
INSERT [dbo].[Months_Aze] ([code], [name]) VALUES (9, N'SENTYABR')
GO
INSERT [dbo].[Months_Aze] ([code], [name]) VALUES (10, N'OKTYABR')
GO
INSERT [dbo].[Months_Aze] ([code], [name]) VALUES (11, N'NOYABR')
GO
INSERT [dbo].[Months_Aze] ([code], [name]) VALUES (12, N'DEKABR')
GO


SET IDENTITY_INSERT [dbo].[celdmenu] ON 

GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (1, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (2, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (3, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (4, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (5, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (6, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (7, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (8, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (9, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (10, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (11, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (12, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (13, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (14, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (15, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (16, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (17, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (18, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (19, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (20, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (21, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (22, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (23, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (24, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (25, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (26, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (27, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (28, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (29, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (30, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (31, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (32, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (41, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (42, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (43, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (44, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (45, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (46, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (47, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (48, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (49, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (50, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (51, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (52, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (53, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (54, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (55, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
INSERT [dbo].[celdmenu] ([id], [idmehsul], [mehsul], [barkod], [qiymet]) VALUES (56, N'0', N'0', N'0                                                                                                   ', CAST(0.00 AS Decimal(16, 2)))
GO
SET IDENTITY_INSERT [dbo].[celdmenu] OFF
GO


";
    }
}
