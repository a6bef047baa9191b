/*
 * Recreates the odemetipler lookup table from scratch and seeds it with five payment kinds under
 * fixed ids 1 to 5. The invoice trigger from migration 74 writes these ids into
 * hereketler.idodeme.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(73)]
    public class Migration_0073_odemetetip_createtable : Migration
    {
        public override void Up()
        {
			// Dropping an existing table first discards any rows that were added later.
			// IDENTITY_INSERT is switched on so the explicit ids 1 to 5 are kept rather than
			// generated. It is then switched off, so the next generated id is 6.
			string query = @"
IF  EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[odemetipler]') AND type in (N'U'))
DROP TABLE [dbo].[odemetipler]
GO
/****** Object:  Table [dbo].[odemetipler]    Script Date: 12 noy 2023 09:11:30 ******/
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
SET IDENTITY_INSERT [dbo].[odemetipler] ON 
GO
INSERT [dbo].[odemetipler] ([id], [odemetip]) VALUES (1, 'Nağd Ödeme')
GO
INSERT [dbo].[odemetipler] ([id], [odemetip]) VALUES (2, 'Kart Ödeme')
GO
INSERT [dbo].[odemetipler] ([id], [odemetip]) VALUES (3, 'Bonus ödeme')
GO
INSERT [dbo].[odemetipler] ([id], [odemetip]) VALUES (4, 'Ferqli Ödeme')
GO
INSERT [dbo].[odemetipler] ([id], [odemetip]) VALUES (5, 'Kredit Ödeme')
GO
SET IDENTITY_INSERT [dbo].[odemetipler] OFF
GO
";
			Execute.Sql(query);
        }
		public override void Down()
        {
         
        }
    }
}
