-- welnerex database script (SQL Server, T-SQL).
-- Creates the program's tables and views in an empty database and adds the seed rows:
-- user admin / password 123 (level مسؤول), branch 1, one box, one store, one unit, the settings rows.
-- Batches are separated by lines holding only GO.

CREATE TABLE [dbo].[users] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [User_ID] int NULL,
    [U_username] nvarchar(100) NULL,
    [U_pasward] nvarchar(200) NULL,
    [stop] bit NOT NULL DEFAULT ((0)),
    [u_level] nvarchar(50) NULL,
    [u_email] nvarchar(100) NULL,
    [u_mobile] nvarchar(50) NULL,
    [defult_box_name] nvarchar(150) NULL,
    [Defult_BoxID] nvarchar(50) NULL,
    [defult_Branch_Name] nvarchar(150) NULL,
    [Defult_BranchID] int NULL,
    [Defult_Stor_Name] nvarchar(150) NULL,
    [Defult_StorID] int NULL,
    [a01] bit NOT NULL DEFAULT ((0)), [a02] bit NOT NULL DEFAULT ((0)), [a03] bit NOT NULL DEFAULT ((0)), [a04] bit NOT NULL DEFAULT ((0)),
    [a05] bit NOT NULL DEFAULT ((0)), [a06] bit NOT NULL DEFAULT ((0)), [a07] bit NOT NULL DEFAULT ((0)), [a08] bit NOT NULL DEFAULT ((0)),
    [a09] bit NOT NULL DEFAULT ((0)), [a81] bit NOT NULL DEFAULT ((0)), [b01] bit NOT NULL DEFAULT ((0)), [b02] bit NOT NULL DEFAULT ((0)),
    [b03] bit NOT NULL DEFAULT ((0)), [b04] bit NOT NULL DEFAULT ((0)), [b05] bit NOT NULL DEFAULT ((0)), [b06] bit NOT NULL DEFAULT ((0)),
    [b07] bit NOT NULL DEFAULT ((0)), [b08] bit NOT NULL DEFAULT ((0)), [b09] bit NOT NULL DEFAULT ((0)), [c01] bit NOT NULL DEFAULT ((0)),
    [c02] bit NOT NULL DEFAULT ((0)), [c03] bit NOT NULL DEFAULT ((0)), [c04] bit NOT NULL DEFAULT ((0)), [c05] bit NOT NULL DEFAULT ((0)),
    [s01] bit NOT NULL DEFAULT ((0)), [s02] bit NOT NULL DEFAULT ((0)), [s03] bit NOT NULL DEFAULT ((0)), [s04] bit NOT NULL DEFAULT ((0)),
    [s05] bit NOT NULL DEFAULT ((0)), [s06] bit NOT NULL DEFAULT ((0)), [s07] bit NOT NULL DEFAULT ((0)), [s08] bit NOT NULL DEFAULT ((0)),
    [s09] bit NOT NULL DEFAULT ((0)), [s10] bit NOT NULL DEFAULT ((0)), [s11] bit NOT NULL DEFAULT ((0)), [s12] bit NOT NULL DEFAULT ((0)),
    [s13] bit NOT NULL DEFAULT ((0)), [s14] bit NOT NULL DEFAULT ((0)), [s15] bit NOT NULL DEFAULT ((0)), [s16] bit NOT NULL DEFAULT ((0)),
    [s17] bit NOT NULL DEFAULT ((0)), [s18] bit NOT NULL DEFAULT ((0)), [s19] bit NOT NULL DEFAULT ((0)), [s20] bit NOT NULL DEFAULT ((0)),
    [s21] bit NOT NULL DEFAULT ((0)), [s22] bit NOT NULL DEFAULT ((0)), [s23] bit NOT NULL DEFAULT ((0)), [s24] bit NOT NULL DEFAULT ((0)),
    [s25] bit NOT NULL DEFAULT ((0)), [s26] bit NOT NULL DEFAULT ((0)), [s27] bit NOT NULL DEFAULT ((0)), [s28] bit NOT NULL DEFAULT ((0)),
    [s29] bit NOT NULL DEFAULT ((0)), [s30] bit NOT NULL DEFAULT ((0)), [s31] bit NOT NULL DEFAULT ((0)), [d01] bit NOT NULL DEFAULT ((0)),
    [d11] bit NOT NULL DEFAULT ((0)), [d12] bit NOT NULL DEFAULT ((0)), [d13] bit NOT NULL DEFAULT ((0)), [d21] bit NOT NULL DEFAULT ((0)),
    [d22] bit NOT NULL DEFAULT ((0)), [d23] bit NOT NULL DEFAULT ((0)), [d31] bit NOT NULL DEFAULT ((0)), [d32] bit NOT NULL DEFAULT ((0)),
    [d33] bit NOT NULL DEFAULT ((0)), [d41] bit NOT NULL DEFAULT ((0)), [d51] bit NOT NULL DEFAULT ((0)), [f01] bit NOT NULL DEFAULT ((0)),
    [f11] bit NOT NULL DEFAULT ((0)), [f21] bit NOT NULL DEFAULT ((0)), [f31] bit NOT NULL DEFAULT ((0)), [g01] bit NOT NULL DEFAULT ((0)),
    [g02] bit NOT NULL DEFAULT ((0)), [g03] bit NOT NULL DEFAULT ((0)), [g04] bit NOT NULL DEFAULT ((0)), [h01] bit NOT NULL DEFAULT ((0)),
    [i01] bit NOT NULL DEFAULT ((0)), [j01] bit NOT NULL DEFAULT ((0)), [j02] bit NOT NULL DEFAULT ((0)), [j03] bit NOT NULL DEFAULT ((0)),
    [j04] bit NOT NULL DEFAULT ((0)), [k01] bit NOT NULL DEFAULT ((0)), [l01] bit NOT NULL DEFAULT ((0)), [m01] bit NOT NULL DEFAULT ((0)),
    [ent_open] bit NOT NULL DEFAULT ((0)), [ent_add] bit NOT NULL DEFAULT ((0)), [ent_edit] bit NOT NULL DEFAULT ((0)), [ent_dell] bit NOT NULL DEFAULT ((0)),
    [ent_tas] bit NOT NULL DEFAULT ((0)), [tar] bit NOT NULL DEFAULT ((0)), [rep03] bit NOT NULL DEFAULT ((0)), [rep04] bit NOT NULL DEFAULT ((0)),
    [eshtrak] bit NOT NULL DEFAULT ((0)), [v_f1] bit NOT NULL DEFAULT ((0)), [v_f2] bit NOT NULL DEFAULT ((0)), [v_f3] bit NOT NULL DEFAULT ((0)),
    [v_f4] bit NOT NULL DEFAULT ((0)), [v_f5] bit NOT NULL DEFAULT ((0)), [v_f6] bit NOT NULL DEFAULT ((0)), [v_f7] bit NOT NULL DEFAULT ((0)),
    [v_f8] bit NOT NULL DEFAULT ((0)), [v_f_hala] bit NOT NULL DEFAULT ((0)), [cost_view] bit NOT NULL DEFAULT ((0)), [reph_view] bit NOT NULL DEFAULT ((0)),
    [view_user2] bit NOT NULL DEFAULT ((0)), [chk1] bit NOT NULL DEFAULT ((0)), [chk2] bit NOT NULL DEFAULT ((0)), [chk3] bit NOT NULL DEFAULT ((0)),
    [chk5] bit NOT NULL DEFAULT ((0)), [chk6] bit NOT NULL DEFAULT ((0)), [chk7] bit NOT NULL DEFAULT ((0)), [chk8] bit NOT NULL DEFAULT ((0)),
    [tax_view] bit NOT NULL DEFAULT ((0)), [tax_view_a] bit NOT NULL DEFAULT ((0)), [p_v] bit NOT NULL DEFAULT ((0)), [h_aten] bit NOT NULL DEFAULT ((0)),
    [am_raseed] bit NOT NULL DEFAULT ((0)), [end_prog] bit NOT NULL DEFAULT ((0)), [cash] bit NOT NULL DEFAULT ((0)), [v_image] bit NOT NULL DEFAULT ((0)),
    [uv_color] bit NOT NULL DEFAULT ((0)), [uv_ed01] bit NOT NULL DEFAULT ((0)), [uv_ed02] bit NOT NULL DEFAULT ((0)), [view_t] bit NOT NULL DEFAULT ((0)),
    [view_shad] bit NOT NULL DEFAULT ((0)), [kinds_units] bit NOT NULL DEFAULT ((0)),
    [chk4] nvarchar(50) NULL DEFAULT (N'1'),
    [par_printer] nvarchar(250) NULL DEFAULT (N''),
    [invoice_printer] nvarchar(250) NULL DEFAULT (N''),
    [invoice_printer_2] nvarchar(250) NULL DEFAULT (N''),
    [else_printer] nvarchar(250) NULL DEFAULT (N''),
    [print_count] int NOT NULL DEFAULT ((1)),
    [defult_form] nvarchar(100) NULL DEFAULT (N'بلا'),
    [inv_s_kind] nvarchar(100) NULL DEFAULT (N'فاتورة نطاق المملكة')
)
GO

CREATE TABLE [dbo].[user_year] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [User_ID] int NULL,
    [U_username] nvarchar(100) NULL,
    [yr] int NULL
)
GO

CREATE TABLE [dbo].[UserBarnch] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [User_ID] int NULL,
    [U_username] nvarchar(100) NULL,
    [BranchID] int NULL,
    [BarnchName] nvarchar(150) NULL
)
GO

CREATE TABLE [dbo].[UserBox] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [User_ID] int NULL,
    [U_username] nvarchar(100) NULL,
    [BoxID] nvarchar(50) NULL,
    [BoxName] nvarchar(150) NULL
)
GO

CREATE TABLE [dbo].[UserStor] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [User_ID] int NULL,
    [U_username] nvarchar(100) NULL,
    [StorID] int NULL,
    [StorName] nvarchar(150) NULL
)
GO

CREATE TABLE [dbo].[Branche_props] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [branch_id] int NOT NULL,
    [Branche_copmpany_a] nvarchar(150) NULL,
    [Branche_copmpany_e] nvarchar(150) NULL,
    [Branche_eta] nvarchar(max) NULL,
    [Branche_ete] nvarchar(max) NULL,
    [Branche_curncy] nvarchar(50) NULL,
    [Branche_sub_curncy] nvarchar(50) NULL,
    [Branche_tax_ok] bit NOT NULL DEFAULT ((0)),
    [Branche_tax_e] bit NOT NULL DEFAULT ((0)),
    [Branche_tax_file] nvarchar(50) NULL,
    [Branche_tax_valu] decimal(18,3) NOT NULL DEFAULT ((0)),
    [Branche_v_hed_1] bit NOT NULL DEFAULT ((0)),
    [Branche_v_hed_2] bit NOT NULL DEFAULT ((0)),
    [Branche_v_hed_3] bit NOT NULL DEFAULT ((0)),
    [Branche_miz_ok] bit NOT NULL DEFAULT ((0)),
    [Branche_miz_tall] int NULL DEFAULT ((0)),
    [Branche_miz_begn] int NULL DEFAULT ((0)),
    [Branche_miz_code] int NULL DEFAULT ((0)),
    [Branche_miz_wzn] int NULL DEFAULT ((0)),
    [Branche_taz] nvarchar(100) NULL,
    [Branche_rassed] bit NOT NULL DEFAULT ((0)),
    [Branche_ed01] nvarchar(100) NULL,
    [Branche_ed02] nvarchar(100) NULL,
    [Branche_doc_path] nvarchar(250) NULL,
    [Branche_use_server_date] bit NOT NULL DEFAULT ((0)),
    [Branche_BarCodeLenth] int NULL DEFAULT ((0)),
    [Branche_ShamelFroKinds] bit NOT NULL DEFAULT ((0)),
    [DefultMemo] nvarchar(max) NULL,
    [SMS_Sender] nvarchar(100) NULL,
    [SMS_UName] nvarchar(100) NULL,
    [SMS_Password] nvarchar(100) NULL,
    [SMS_Geat] nvarchar(250) NULL,
    [SMS_Text_1] nvarchar(max) NULL,
    [SMS_Text_2] nvarchar(max) NULL,
    [SMS_Text_3] nvarchar(max) NULL,
    [SMS_Heloo] bit NOT NULL DEFAULT ((0)),
    [SMS_Invoice] bit NOT NULL DEFAULT ((0)),
    [SMS_View] bit NOT NULL DEFAULT ((0)),
    [InvoiceToPdfPath] nvarchar(250) NULL,
    [InvoiceToPdfPath_Ok] bit NOT NULL DEFAULT ((0)),
    [InvoiceToPdfPath_Web] nvarchar(250) NULL,
    [FTPUpLoadTo] bit NOT NULL DEFAULT ((0)),
    [FTPLike] nvarchar(250) NULL,
    [FTPUserName] nvarchar(100) NULL,
    [FTPPassword] nvarchar(100) NULL,
    [Branche_CashBoxID] nvarchar(50) NULL,
    [Branche_CashBoxName] nvarchar(150) NULL,
    [Branche_visaBoxID] nvarchar(50) NULL,
    [Branche_visaBoxName] nvarchar(150) NULL,
    [Branche_logo] image NULL,
    [Branche_mindate] datetime NULL
)
GO

CREATE TABLE [dbo].[GeneralProps] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [General_copmpany_a] nvarchar(150) NULL,
    [General_eta] nvarchar(max) NULL,
    [General_copmpany_e] nvarchar(150) NULL,
    [General_ete] nvarchar(max) NULL,
    [General_acount1] nvarchar(20) NULL,
    [General_acount2] nvarchar(20) NULL,
    [General_acount3] nvarchar(20) NULL,
    [General_acount4] nvarchar(20) NULL,
    [General_lbl_sale1] nvarchar(50) NULL,
    [General_lbl_sale2] nvarchar(50) NULL,
    [General_lbl_sale3] nvarchar(50) NULL,
    [General_p_cost] nvarchar(10) NULL,
    [General_g_cost] nvarchar(10) NULL,
    [General_ent_cost] nvarchar(10) NULL,
    [General_use_serial] bit NOT NULL DEFAULT ((0)),
    [General_CRNo] nvarchar(50) NULL,
    [General_VATID] nvarchar(50) NULL,
    [General_GroupVATID] nvarchar(50) NULL,
    [General_Tel] nvarchar(50) NULL,
    [General_email] nvarchar(100) NULL,
    [General_separeat] bit NOT NULL DEFAULT ((0)),
    [General_fasl] bit NOT NULL DEFAULT ((0)),
    [General_logo] image NULL,
    [General_bak] nvarchar(250) NULL,
    [SeparatKinds] bit NOT NULL DEFAULT ((0)),
    [SeparatCustomar] bit NOT NULL DEFAULT ((0)),
    [SeparatInvoice] bit NOT NULL DEFAULT ((0)),
    [SeparatMony] bit NOT NULL DEFAULT ((0)),
    [SeparatGornal] bit NOT NULL DEFAULT ((0)),
    [nombers] nvarchar(20) NULL
)
GO

CREATE TABLE [dbo].[edahat] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [nakd] nvarchar(50) NOT NULL DEFAULT (N''),
    [re_s_nakd] nvarchar(50) NOT NULL DEFAULT (N''),
    [nakd_purch] nvarchar(50) NOT NULL DEFAULT (N''),
    [re_p_nakd] nvarchar(50) NOT NULL DEFAULT (N''),
    [a04] nvarchar(50) NOT NULL DEFAULT (N''),
    [a07] nvarchar(50) NOT NULL DEFAULT (N'')
)
GO

CREATE TABLE [dbo].[logs] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ip] nvarchar(50) NULL,
    [m_name] nvarchar(100) NULL,
    [date_time] datetime NULL,
    [msg] nvarchar(max) NULL,
    [apr] bit NOT NULL DEFAULT ((0)),
    [loc] bit NOT NULL DEFAULT ((0))
)
GO

CREATE TABLE [dbo].[audit] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [o_date] date NULL,
    [o_time] nvarchar(50) NULL,
    [o_user] nvarchar(100) NULL,
    [o_Branch] nvarchar(50) NULL,
    [o_pc] nvarchar(100) NULL,
    [o_event] nvarchar(50) NULL,
    [o_form] nvarchar(150) NULL,
    [o_kind] nvarchar(100) NULL,
    [o_nom] nvarchar(50) NULL,
    [o_memo] nvarchar(max) NULL
)
GO

-- Column order matters: acount_in reads SELECT * by position (0 key, 1 kind, 2 code, 3 name, 36 not-taxable flag).
CREATE TABLE [dbo].[acounts] (
    [id_nom] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ac_kind] nvarchar(50) NULL,
    [ac_code] nvarchar(50) NULL,
    [ac_name] nvarchar(150) NULL,
    [AccID] nvarchar(50) NULL,
    [ac_grop] nvarchar(100) NULL,
    [ac_maden] decimal(18,3) NOT NULL DEFAULT ((0)),
    [ac_dayen] decimal(18,3) NOT NULL DEFAULT ((0)),
    [ac_r_date] datetime NULL,
    [ac_adress] nvarchar(250) NULL,
    [ac_mobil] nvarchar(50) NULL DEFAULT (N''),
    [ac_memo] nvarchar(max) NULL,
    [ac_khasm] decimal(18,3) NOT NULL DEFAULT ((0)),
    [ac_stop] bit NOT NULL DEFAULT ((0)),
    [Public_ac] bit NOT NULL DEFAULT ((0)),
    [showintelphon] bit NOT NULL DEFAULT ((0)),
    [wakel_sh_mobile] nvarchar(50) NULL,
    [masool_mobile] nvarchar(50) NULL,
    [sms_mobile] nvarchar(50) NULL,
    [iid] nvarchar(50) NULL,
    [tot] nvarchar(250) NULL,
    [ParAcc] nvarchar(50) NULL,
    [ParDes] nvarchar(150) NULL,
    [Final] int NOT NULL DEFAULT ((1)),
    [AccLevel] int NOT NULL DEFAULT ((5)),
    [Recordable] bit NOT NULL DEFAULT ((1)),
    [printable] bit NOT NULL DEFAULT ((1)),
    [Acctype] int NOT NULL DEFAULT ((2)),
    [TabAccID] int NOT NULL DEFAULT ((1)),
    [Notes] nvarchar(max) NULL,
    [pic] int NULL,
    [tak] bit NOT NULL DEFAULT ((0)),
    [tax] bit NOT NULL DEFAULT ((0)),
    [place] nvarchar(100) NULL,
    [tax_nom] nvarchar(50) NULL,
    [Branch_Id] int NULL,
    [ac_tax] bit NOT NULL DEFAULT ((0)),
    [CustomerID] nvarchar(50) NULL
)
GO

-- Opening balance of an account per branch and year.
CREATE TABLE [dbo].[sub_acounts] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ac_code] nvarchar(50) NULL,
    [ac_maden] decimal(18,3) NOT NULL DEFAULT ((0)),
    [ac_dayen] decimal(18,3) NOT NULL DEFAULT ((0)),
    [ac_r_date] datetime NULL,
    [yr] int NULL,
    [branch_id] int NULL,
    [lok] bit NOT NULL DEFAULT ((0)),
    [gor_id] int NOT NULL DEFAULT ((0)),
    [gor_id_ky] nvarchar(50) NOT NULL DEFAULT (N'')
)
GO

CREATE TABLE [dbo].[stors] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [stor_id] int NULL,
    [stor_name] nvarchar(150) NULL,
    [AccID] nvarchar(50) NULL,
    [default_box] nvarchar(150) NULL,
    [default_sale] nvarchar(50) NULL
)
GO

CREATE TABLE [dbo].[box] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [box_name] nvarchar(150) NULL,
    [AccID] nvarchar(50) NULL
)
GO

CREATE TABLE [dbo].[units] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [unit_name] nvarchar(50) NULL
)
GO

CREATE TABLE [dbo].[inv_kind] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [kind] nvarchar(100) NULL,
    [k_name] nvarchar(100) NULL,
    [defult] nvarchar(100) NULL,
    [img_name] nvarchar(100) NULL,
    [descr] nvarchar(max) NULL
)
GO

CREATE TABLE [dbo].[form_s] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [name_a] nvarchar(100) NULL
)
GO

CREATE TABLE [dbo].[Tb_Files] (
    [autoId] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [doc_Id] int NULL,
    [table_name] nvarchar(100) NULL,
    [id_ky] nvarchar(50) NULL,
    [Descriptions] nvarchar(250) NULL,
    [FileName] nvarchar(250) NULL,
    [FileNameUnique] nvarchar(100) NULL,
    [exctenseions] nvarchar(20) NULL,
    [inout] nvarchar(20) NULL
)
GO

CREATE TABLE [dbo].[notes] (
    [n_oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [tbl_kind] nvarchar(50) NULL,
    [id_ky] nvarchar(50) NULL,
    [n_datetime] datetime NULL,
    [nots] nvarchar(max) NULL,
    [emplo_name] nvarchar(100) NULL
)
GO

-- Money vouchers. kabd = receipt (credits the payer, debits the box), sub_kabd = the invoices a receipt settles,
-- sarf = payment (debits the payee, credits the box; s_tax = VAT inside amount), trans = transfer between boxes.
-- Boxes are acounts rows of kind صندوق and are named by box_name (= acounts.ac_name).
CREATE TABLE [dbo].[kabd] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [id_ky] nvarchar(50) NULL,
    [s_code] int NULL,
    [s_date] datetime NULL,
    [s_time] datetime NULL,
    [ac_code] nvarchar(50) NULL,
    [ac_name] nvarchar(150) NULL,
    [box_name] nvarchar(150) NULL DEFAULT (N''),
    [amount0] decimal(18,3) NOT NULL DEFAULT ((0)),
    [ref] nvarchar(100) NULL,
    [memo] nvarchar(max) NULL,
    [branch_id] int NULL,
    [yr] int NULL,
    [user_add] nvarchar(100) NULL,
    [date_add] datetime NULL,
    [gor_id] int NOT NULL DEFAULT ((0)),
    [gor_id_ky] nvarchar(50) NOT NULL DEFAULT (N''),
    [lok] bit NOT NULL DEFAULT ((0))
)
GO

CREATE TABLE [dbo].[sub_kabd] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [k_id_ky] nvarchar(50) NULL,
    [f_id_ky] nvarchar(50) NULL,
    [fs_code] int NULL,
    [fs_date] datetime NULL,
    [fs_ref] nvarchar(100) NULL,
    [fs_safi_a] decimal(18,3) NOT NULL DEFAULT ((0)),
    [fs_madfo] decimal(18,3) NOT NULL DEFAULT ((0)),
    [fs_baki] decimal(18,3) NOT NULL DEFAULT ((0)),
    [amount0] decimal(18,3) NOT NULL DEFAULT ((0))
)
GO

CREATE TABLE [dbo].[sarf] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [id_ky] nvarchar(50) NULL,
    [s_code] int NULL,
    [s_date] datetime NULL,
    [s_time] datetime NULL,
    [ac_code] nvarchar(50) NULL,
    [ac_name] nvarchar(150) NULL,
    [namee] nvarchar(150) NULL,
    [box_name] nvarchar(150) NULL DEFAULT (N''),
    [amount] decimal(18,3) NOT NULL DEFAULT ((0)),
    [s_tax] decimal(18,3) NOT NULL DEFAULT ((0)),
    [s_kind] nvarchar(150) NULL,
    [mostalem] nvarchar(150) NULL,
    [memo] nvarchar(max) NULL,
    [branch_id] int NULL,
    [yr] int NULL,
    [user_add] nvarchar(100) NULL,
    [date_add] datetime NULL,
    [gor_id] int NOT NULL DEFAULT ((0)),
    [gor_id_ky] nvarchar(50) NOT NULL DEFAULT (N''),
    [lok] bit NOT NULL DEFAULT ((0))
)
GO

CREATE TABLE [dbo].[trans] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [id_ky] nvarchar(50) NULL,
    [s_code] int NULL,
    [s_date] datetime NULL,
    [s_time] datetime NULL,
    [from_box] nvarchar(150) NULL,
    [to_box] nvarchar(150) NULL,
    [amount] decimal(18,3) NOT NULL DEFAULT ((0)),
    [memo] nvarchar(max) NULL,
    [branch_id] int NULL,
    [yr] int NULL,
    [user_add] nvarchar(100) NULL,
    [date_add] datetime NULL,
    [gor_id] int NOT NULL DEFAULT ((0)),
    [gor_id_ky] nvarchar(50) NOT NULL DEFAULT (N''),
    [lok] bit NOT NULL DEFAULT ((0))
)
GO

-- Invoices. fs_total before discount, fs_safi after discount (taxable base), f_tax VAT, fs_safi_a net with VAT,
-- fs_madfo paid in cash into box_name, fs_baki remaining on the account.
-- ex_nom = VAT category 1..5 in the order of all_tax's category list (sales: standard, GCC, zero, exports, exempt;
-- purchases: standard, GCC, zero, imports, exempt). Lines are joined to their header by id_ky.
CREATE TABLE [dbo].[f_sale] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [id_ky] nvarchar(50) NULL,
    [fs_code] int NULL,
    [fs_date] datetime NULL,
    [ac_code] nvarchar(50) NULL,
    [ac_name] nvarchar(150) NULL,
    [mandop] nvarchar(150) NULL,
    [fs_ref] nvarchar(100) NULL,
    [fs_memo] nvarchar(max) NULL,
    [fs_total] decimal(18,3) NOT NULL DEFAULT ((0)),
    [fs_khasm_c] decimal(18,3) NOT NULL DEFAULT ((0)),
    [fs_safi] decimal(18,3) NOT NULL DEFAULT ((0)),
    [f_tax] decimal(18,3) NOT NULL DEFAULT ((0)),
    [fs_safi_a] decimal(18,3) NOT NULL DEFAULT ((0)),
    [fs_madfo] decimal(18,3) NOT NULL DEFAULT ((0)),
    [fs_baki] decimal(18,3) NOT NULL DEFAULT ((0)),
    [ex_nom] int NOT NULL DEFAULT ((1)),
    [box_name] nvarchar(150) NULL DEFAULT (N''),
    [stor_id] int NULL,
    [stor_name] nvarchar(150) NULL,
    [branch_id] int NULL,
    [yr] int NULL,
    [user_add] nvarchar(100) NULL,
    [date_add] datetime NULL,
    [gor_id] int NOT NULL DEFAULT ((0)),
    [gor_id_ky] nvarchar(50) NOT NULL DEFAULT (N''),
    [lok] bit NOT NULL DEFAULT ((0))
)
GO

CREATE TABLE [dbo].[sf_sale] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [id_ky] nvarchar(50) NULL,
    [fs_code] int NULL,
    [sf_k_code] nvarchar(50) NULL,
    [sf_k_name] nvarchar(250) NULL,
    [sf_k_unit_nom] nvarchar(20) NULL,
    [sf_k_unit_name] nvarchar(50) NULL,
    [sf_raseed] decimal(18,3) NOT NULL DEFAULT ((0)),
    [sf_count] decimal(18,3) NOT NULL DEFAULT ((0)),
    [sf_sale] decimal(18,3) NOT NULL DEFAULT ((0)),
    [sf_khasm_p] decimal(18,3) NOT NULL DEFAULT ((0)),
    [sf_khasm_c] decimal(18,3) NOT NULL DEFAULT ((0)),
    [sf_a_total] decimal(18,3) NOT NULL DEFAULT ((0)),
    [sf_tax] decimal(18,3) NOT NULL DEFAULT ((0)),
    [sf_total] decimal(18,3) NOT NULL DEFAULT ((0)),
    [sf_cost] decimal(18,3) NOT NULL DEFAULT ((0)),
    [sf_reph] decimal(18,3) NOT NULL DEFAULT ((0)),
    [serials] nvarchar(max) NULL,
    [shohna] nvarchar(100) NULL,
    [tot] decimal(18,3) NOT NULL DEFAULT ((0)),
    [wasf] nvarchar(max) NULL,
    [SubscriptionAttention] bit NOT NULL DEFAULT ((0)),
    [SubscriptionDateFrom] datetime NULL,
    [SubscriptionDateTo] datetime NULL,
    [SubscriptionAttentionAmount] decimal(18,3) NOT NULL DEFAULT ((0)),
    [dateTimeIn] datetime NULL
)
GO

CREATE TABLE [dbo].[re_sale] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [id_ky] nvarchar(50) NULL,
    [fs_code] int NULL,
    [fs_date] datetime NULL,
    [ac_code] nvarchar(50) NULL,
    [ac_name] nvarchar(150) NULL,
    [fs_ref] nvarchar(100) NULL,
    [fs_memo] nvarchar(max) NULL,
    [fs_total] decimal(18,3) NOT NULL DEFAULT ((0)),
    [fs_khasm_c] decimal(18,3) NOT NULL DEFAULT ((0)),
    [fs_safi] decimal(18,3) NOT NULL DEFAULT ((0)),
    [f_tax] decimal(18,3) NOT NULL DEFAULT ((0)),
    [fs_safi_a] decimal(18,3) NOT NULL DEFAULT ((0)),
    [fs_madfo] decimal(18,3) NOT NULL DEFAULT ((0)),
    [fs_baki] decimal(18,3) NOT NULL DEFAULT ((0)),
    [ex_nom] int NOT NULL DEFAULT ((1)),
    [box_name] nvarchar(150) NULL DEFAULT (N''),
    [stor_id] int NULL,
    [stor_name] nvarchar(150) NULL,
    [branch_id] int NULL,
    [yr] int NULL,
    [user_add] nvarchar(100) NULL,
    [date_add] datetime NULL,
    [gor_id] int NOT NULL DEFAULT ((0)),
    [gor_id_ky] nvarchar(50) NOT NULL DEFAULT (N''),
    [lok] bit NOT NULL DEFAULT ((0))
)
GO

CREATE TABLE [dbo].[sub_re_sale] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [id_ky] nvarchar(50) NULL,
    [fs_code] int NULL,
    [sf_k_code] nvarchar(50) NULL,
    [sf_k_name] nvarchar(250) NULL,
    [sf_k_unit_nom] nvarchar(20) NULL,
    [sf_k_unit_name] nvarchar(50) NULL,
    [sf_raseed] decimal(18,3) NOT NULL DEFAULT ((0)),
    [sf_count] decimal(18,3) NOT NULL DEFAULT ((0)),
    [sf_sale] decimal(18,3) NOT NULL DEFAULT ((0)),
    [sf_khasm_p] decimal(18,3) NOT NULL DEFAULT ((0)),
    [sf_khasm_c] decimal(18,3) NOT NULL DEFAULT ((0)),
    [sf_a_total] decimal(18,3) NOT NULL DEFAULT ((0)),
    [sf_tax] decimal(18,3) NOT NULL DEFAULT ((0)),
    [sf_total] decimal(18,3) NOT NULL DEFAULT ((0)),
    [sf_cost] decimal(18,3) NOT NULL DEFAULT ((0)),
    [sf_reph] decimal(18,3) NOT NULL DEFAULT ((0)),
    [serials] nvarchar(max) NULL,
    [shohna] nvarchar(100) NULL,
    [tot] decimal(18,3) NOT NULL DEFAULT ((0)),
    [wasf] nvarchar(max) NULL,
    [dateTimeIn] datetime NULL
)
GO

CREATE TABLE [dbo].[f_purch] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [id_ky] nvarchar(50) NULL,
    [fs_code] int NULL,
    [fs_date] datetime NULL,
    [ac_code] nvarchar(50) NULL,
    [ac_name] nvarchar(150) NULL,
    [fs_ref] nvarchar(100) NULL,
    [fs_memo] nvarchar(max) NULL,
    [fs_total] decimal(18,3) NOT NULL DEFAULT ((0)),
    [fs_khasm_c] decimal(18,3) NOT NULL DEFAULT ((0)),
    [fs_safi] decimal(18,3) NOT NULL DEFAULT ((0)),
    [f_tax] decimal(18,3) NOT NULL DEFAULT ((0)),
    [fs_safi_a] decimal(18,3) NOT NULL DEFAULT ((0)),
    [fs_madfo] decimal(18,3) NOT NULL DEFAULT ((0)),
    [fs_baki] decimal(18,3) NOT NULL DEFAULT ((0)),
    [ex_nom] int NOT NULL DEFAULT ((1)),
    [box_name] nvarchar(150) NULL DEFAULT (N''),
    [stor_id] int NULL,
    [stor_name] nvarchar(150) NULL,
    [branch_id] int NULL,
    [yr] int NULL,
    [user_add] nvarchar(100) NULL,
    [date_add] datetime NULL,
    [gor_id] int NOT NULL DEFAULT ((0)),
    [gor_id_ky] nvarchar(50) NOT NULL DEFAULT (N''),
    [lok] bit NOT NULL DEFAULT ((0))
)
GO

CREATE TABLE [dbo].[sub_purch] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [id_ky] nvarchar(50) NULL,
    [fs_code] int NULL,
    [sf_k_code] nvarchar(50) NULL,
    [sf_k_name] nvarchar(250) NULL,
    [sf_k_unit_nom] nvarchar(20) NULL,
    [sf_k_unit_name] nvarchar(50) NULL,
    [sf_raseed] decimal(18,3) NOT NULL DEFAULT ((0)),
    [sf_count] decimal(18,3) NOT NULL DEFAULT ((0)),
    [sf_sale] decimal(18,3) NOT NULL DEFAULT ((0)),
    [sf_khasm_p] decimal(18,3) NOT NULL DEFAULT ((0)),
    [sf_khasm_c] decimal(18,3) NOT NULL DEFAULT ((0)),
    [sf_a_total] decimal(18,3) NOT NULL DEFAULT ((0)),
    [sf_tax] decimal(18,3) NOT NULL DEFAULT ((0)),
    [sf_total] decimal(18,3) NOT NULL DEFAULT ((0)),
    [sf_cost] decimal(18,3) NOT NULL DEFAULT ((0)),
    [sf_reph] decimal(18,3) NOT NULL DEFAULT ((0)),
    [serials] nvarchar(max) NULL,
    [shohna] nvarchar(100) NULL,
    [tot] decimal(18,3) NOT NULL DEFAULT ((0)),
    [wasf] nvarchar(max) NULL,
    [dateTimeIn] datetime NULL
)
GO

CREATE TABLE [dbo].[f_re_purch] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [id_ky] nvarchar(50) NULL,
    [fs_code] int NULL,
    [fs_date] datetime NULL,
    [ac_code] nvarchar(50) NULL,
    [ac_name] nvarchar(150) NULL,
    [fs_ref] nvarchar(100) NULL,
    [fs_memo] nvarchar(max) NULL,
    [fs_total] decimal(18,3) NOT NULL DEFAULT ((0)),
    [fs_khasm_c] decimal(18,3) NOT NULL DEFAULT ((0)),
    [fs_safi] decimal(18,3) NOT NULL DEFAULT ((0)),
    [f_tax] decimal(18,3) NOT NULL DEFAULT ((0)),
    [fs_safi_a] decimal(18,3) NOT NULL DEFAULT ((0)),
    [fs_madfo] decimal(18,3) NOT NULL DEFAULT ((0)),
    [fs_baki] decimal(18,3) NOT NULL DEFAULT ((0)),
    [ex_nom] int NOT NULL DEFAULT ((1)),
    [box_name] nvarchar(150) NULL DEFAULT (N''),
    [stor_id] int NULL,
    [stor_name] nvarchar(150) NULL,
    [branch_id] int NULL,
    [yr] int NULL,
    [user_add] nvarchar(100) NULL,
    [date_add] datetime NULL,
    [gor_id] int NOT NULL DEFAULT ((0)),
    [gor_id_ky] nvarchar(50) NOT NULL DEFAULT (N''),
    [lok] bit NOT NULL DEFAULT ((0))
)
GO

CREATE TABLE [dbo].[sub_re_purch] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [id_ky] nvarchar(50) NULL,
    [fs_code] int NULL,
    [sf_k_code] nvarchar(50) NULL,
    [sf_k_name] nvarchar(250) NULL,
    [sf_k_unit_nom] nvarchar(20) NULL,
    [sf_k_unit_name] nvarchar(50) NULL,
    [sf_raseed] decimal(18,3) NOT NULL DEFAULT ((0)),
    [sf_count] decimal(18,3) NOT NULL DEFAULT ((0)),
    [sf_sale] decimal(18,3) NOT NULL DEFAULT ((0)),
    [sf_khasm_p] decimal(18,3) NOT NULL DEFAULT ((0)),
    [sf_khasm_c] decimal(18,3) NOT NULL DEFAULT ((0)),
    [sf_a_total] decimal(18,3) NOT NULL DEFAULT ((0)),
    [sf_tax] decimal(18,3) NOT NULL DEFAULT ((0)),
    [sf_total] decimal(18,3) NOT NULL DEFAULT ((0)),
    [sf_cost] decimal(18,3) NOT NULL DEFAULT ((0)),
    [sf_reph] decimal(18,3) NOT NULL DEFAULT ((0)),
    [serials] nvarchar(max) NULL,
    [shohna] nvarchar(100) NULL,
    [tot] decimal(18,3) NOT NULL DEFAULT ((0)),
    [wasf] nvarchar(max) NULL,
    [dateTimeIn] datetime NULL
)
GO

-- Journal: gornal is the entry, sub_gornal its lines (Mod2.isert_sub_gor).
CREATE TABLE [dbo].[gornal] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [gor_id] int NULL,
    [gor_date] datetime NULL,
    [gor_memo] nvarchar(max) NULL,
    [branch_id] int NULL,
    [yr] int NULL,
    [user_add] nvarchar(100) NULL,
    [date_add] datetime NULL
)
GO

CREATE TABLE [dbo].[sub_gornal] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [gor_id] int NULL,
    [ac_code] nvarchar(50) NULL,
    [ac_name] nvarchar(150) NULL,
    [ac_maden] decimal(18,3) NOT NULL DEFAULT ((0)),
    [ac_dayen] decimal(18,3) NOT NULL DEFAULT ((0)),
    [ac_memo] nvarchar(max) NULL,
    [id_ky] nvarchar(50) NULL
)
GO

-- Store documents that the daily movement counts: gard = stock count, stor_trans = store transfer, tas = adjustment.
CREATE TABLE [dbo].[gard] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [id_ky] nvarchar(50) NULL,
    [fs_code] int NULL,
    [fs_date] datetime NULL,
    [stor_id] int NULL,
    [stor_name] nvarchar(150) NULL,
    [fs_memo] nvarchar(max) NULL,
    [branch_id] int NULL,
    [yr] int NULL,
    [user_add] nvarchar(100) NULL,
    [date_add] datetime NULL
)
GO

CREATE TABLE [dbo].[stor_trans] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [id_ky] nvarchar(50) NULL,
    [fs_code] int NULL,
    [fs_date] datetime NULL,
    [stor_id] int NULL,
    [stor_name] nvarchar(150) NULL,
    [fs_memo] nvarchar(max) NULL,
    [branch_id] int NULL,
    [yr] int NULL,
    [user_add] nvarchar(100) NULL,
    [date_add] datetime NULL
)
GO

CREATE TABLE [dbo].[tas] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [id_ky] nvarchar(50) NULL,
    [fs_code] int NULL,
    [fs_date] datetime NULL,
    [stor_id] int NULL,
    [stor_name] nvarchar(150) NULL,
    [fs_memo] nvarchar(max) NULL,
    [branch_id] int NULL,
    [yr] int NULL,
    [user_add] nvarchar(100) NULL,
    [date_add] datetime NULL
)
GO

-- Consignment operations; tas_des 'no' = not yet processed (the year-end wizard refuses while any is left).
CREATE TABLE [dbo].[tasref] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [id_ky] nvarchar(50) NULL,
    [tas_date] datetime NULL,
    [k_code] nvarchar(50) NULL,
    [k_name] nvarchar(250) NULL,
    [tas_count] decimal(18,3) NOT NULL DEFAULT ((0)),
    [ac_code] nvarchar(50) NULL,
    [ac_name] nvarchar(150) NULL,
    [tas_des] nvarchar(50) NOT NULL DEFAULT (N'no'),
    [branch_id] int NULL,
    [yr] int NULL
)
GO

CREATE TABLE [dbo].[kinds] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [k_code] nvarchar(50) NULL,
    [k_name] nvarchar(250) NULL
)
GO

-- Column order matters: NewBranch reads SELECT * by position (1 item code, 2 unit number, 3 unit name).
CREATE TABLE [dbo].[kinds_units] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [k_code] nvarchar(50) NULL,
    [k_unit_nom] nvarchar(20) NULL,
    [k_unit_name] nvarchar(50) NULL
)
GO

-- Opening stock of an item unit per store, branch and year.
CREATE TABLE [dbo].[kinds_frist_r] (
    [oto] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [k_code] nvarchar(50) NULL,
    [k_unit_nom] nvarchar(20) NULL,
    [k_unit_name] nvarchar(50) NULL,
    [stor_id] int NULL,
    [stor_name] nvarchar(150) NULL,
    [raseed_f] nvarchar(20) NULL,
    [raseed_date] datetime NULL,
    [raseed_time] time(7) NULL,
    [first_count] decimal(18,3) NOT NULL DEFAULT ((0)),
    [les_count] decimal(18,3) NOT NULL DEFAULT ((0)),
    [yr] int NULL,
    [branch_id] int NULL,
    [gor_id] int NOT NULL DEFAULT ((0)),
    [gor_id_ky] nvarchar(50) NOT NULL DEFAULT (N''),
    [lok] bit NOT NULL DEFAULT ((0)),
    [des] nvarchar(250) NULL,
    [id_ky] nvarchar(50) NULL
)
GO

-- ===== Views =====

-- Ledger: one row per movement of an account (ac_maden debit, ac_dayen credit, oto = document number).
CREATE VIEW [dbo].[all_hesabat2] AS
SELECT s.ac_r_date, s.ac_code, s.yr, s.branch_id, s.ac_maden, s.ac_dayen, N'رصيد افتتاحي' AS kind, 0 AS oto, N'رصيد افتتاحي' AS ac_memo
FROM [dbo].[sub_acounts] s
UNION ALL
SELECT k.s_date, k.ac_code, k.yr, k.branch_id, 0, k.amount0, N'سند قبض', k.s_code, k.memo
FROM [dbo].[kabd] k
UNION ALL
SELECT k.s_date, a.ac_code, k.yr, k.branch_id, k.amount0, 0, N'سند قبض', k.s_code, k.memo
FROM [dbo].[kabd] k INNER JOIN [dbo].[acounts] a ON a.ac_name = k.box_name AND a.ac_kind = N'صندوق'
UNION ALL
SELECT s.s_date, s.ac_code, s.yr, s.branch_id, s.amount, 0, N'سند صرف', s.s_code, s.memo
FROM [dbo].[sarf] s
UNION ALL
SELECT s.s_date, a.ac_code, s.yr, s.branch_id, 0, s.amount, N'سند صرف', s.s_code, s.memo
FROM [dbo].[sarf] s INNER JOIN [dbo].[acounts] a ON a.ac_name = s.box_name AND a.ac_kind = N'صندوق'
UNION ALL
SELECT t.s_date, a.ac_code, t.yr, t.branch_id, 0, t.amount, N'تحويل نقدية', t.s_code, t.memo
FROM [dbo].[trans] t INNER JOIN [dbo].[acounts] a ON a.ac_name = t.from_box AND a.ac_kind = N'صندوق'
UNION ALL
SELECT t.s_date, a.ac_code, t.yr, t.branch_id, t.amount, 0, N'تحويل نقدية', t.s_code, t.memo
FROM [dbo].[trans] t INNER JOIN [dbo].[acounts] a ON a.ac_name = t.to_box AND a.ac_kind = N'صندوق'
UNION ALL
SELECT f.fs_date, f.ac_code, f.yr, f.branch_id, f.fs_safi_a, f.fs_madfo, N'فاتورة مبيعات', f.fs_code, f.fs_memo
FROM [dbo].[f_sale] f
UNION ALL
SELECT f.fs_date, a.ac_code, f.yr, f.branch_id, f.fs_madfo, 0, N'فاتورة مبيعات', f.fs_code, f.fs_memo
FROM [dbo].[f_sale] f INNER JOIN [dbo].[acounts] a ON a.ac_name = f.box_name AND a.ac_kind = N'صندوق'
WHERE f.fs_madfo <> 0
UNION ALL
SELECT f.fs_date, f.ac_code, f.yr, f.branch_id, f.fs_madfo, f.fs_safi_a, N'مرتجع مبيعات', f.fs_code, f.fs_memo
FROM [dbo].[re_sale] f
UNION ALL
SELECT f.fs_date, a.ac_code, f.yr, f.branch_id, 0, f.fs_madfo, N'مرتجع مبيعات', f.fs_code, f.fs_memo
FROM [dbo].[re_sale] f INNER JOIN [dbo].[acounts] a ON a.ac_name = f.box_name AND a.ac_kind = N'صندوق'
WHERE f.fs_madfo <> 0
UNION ALL
SELECT f.fs_date, f.ac_code, f.yr, f.branch_id, f.fs_madfo, f.fs_safi_a, N'فاتورة مشتريات', f.fs_code, f.fs_memo
FROM [dbo].[f_purch] f
UNION ALL
SELECT f.fs_date, a.ac_code, f.yr, f.branch_id, 0, f.fs_madfo, N'فاتورة مشتريات', f.fs_code, f.fs_memo
FROM [dbo].[f_purch] f INNER JOIN [dbo].[acounts] a ON a.ac_name = f.box_name AND a.ac_kind = N'صندوق'
WHERE f.fs_madfo <> 0
UNION ALL
SELECT f.fs_date, f.ac_code, f.yr, f.branch_id, f.fs_safi_a, f.fs_madfo, N'مرتجع مشتريات', f.fs_code, f.fs_memo
FROM [dbo].[f_re_purch] f
UNION ALL
SELECT f.fs_date, a.ac_code, f.yr, f.branch_id, f.fs_madfo, 0, N'مرتجع مشتريات', f.fs_code, f.fs_memo
FROM [dbo].[f_re_purch] f INNER JOIN [dbo].[acounts] a ON a.ac_name = f.box_name AND a.ac_kind = N'صندوق'
WHERE f.fs_madfo <> 0
UNION ALL
SELECT g.gor_date, l.ac_code, g.yr, g.branch_id, l.ac_maden, l.ac_dayen, N'قيد يومية', l.gor_id, l.ac_memo
FROM [dbo].[sub_gornal] l INNER JOIN [dbo].[gornal] g ON g.gor_id = l.gor_id
GO

-- The same ledger with the account's name and kind.
CREATE VIEW [dbo].[all_hesabat3] AS
SELECT h.ac_r_date, h.ac_code, h.yr, h.branch_id, h.ac_maden, h.ac_dayen, h.kind, h.oto, h.ac_memo, a.ac_name, a.ac_kind
FROM [dbo].[all_hesabat2] h LEFT OUTER JOIN [dbo].[acounts] a ON a.ac_code = h.ac_code
GO

-- Amounts per account, branch and year for safi_maden: yr is 0 unless GeneralProps.General_fasl separates years.
-- Every account also gets zero rows (its own branch, each year in user_year) so that zero balances are listed.
CREATE VIEW [dbo].[safi_maden0] AS
SELECT h.ac_code, h.branch_id, CASE WHEN g.General_fasl = 1 THEN h.yr ELSE 0 END AS yr, h.ac_maden, h.ac_dayen
FROM [dbo].[all_hesabat2] h CROSS JOIN [dbo].[GeneralProps] g
UNION ALL
SELECT a.ac_code, a.Branch_Id, CASE WHEN g.General_fasl = 1 THEN y.yr ELSE 0 END, 0, 0
FROM [dbo].[acounts] a CROSS JOIN [dbo].[GeneralProps] g CROSS JOIN [dbo].[user_year] y
GO

-- Balance of each account per branch (and year): rased = debit - credit.
CREATE VIEW [dbo].[safi_maden] AS
SELECT b.ac_code, a.ac_name, a.sms_mobile, a.ac_kind, b.branch_id AS Branch_Id, b.yr,
    SUM(b.ac_maden) AS ac_maden, SUM(b.ac_dayen) AS ac_dayen, SUM(b.ac_maden) - SUM(b.ac_dayen) AS rased
FROM [dbo].[safi_maden0] b INNER JOIN [dbo].[acounts] a ON a.ac_code = b.ac_code
GROUP BY b.ac_code, a.ac_name, a.sms_mobile, a.ac_kind, b.branch_id, b.yr
GO

-- Totals of each account for a year and branch (the year-end wizard carries them into sub_acounts).
CREATE VIEW [dbo].[all_hesabat_end_yr2] AS
SELECT h.ac_code, a.ac_kind, h.yr, h.branch_id, SUM(h.ac_maden) AS ac_maden, SUM(h.ac_dayen) AS ac_dayen
FROM [dbo].[all_hesabat2] h INNER JOIN [dbo].[acounts] a ON a.ac_code = h.ac_code
GROUP BY h.ac_code, a.ac_kind, h.yr, h.branch_id
GO

-- Accounts that have movements other than their opening balance (they cannot be deleted).
CREATE VIEW [dbo].[un_dell] AS
SELECT h.ac_code, a.ac_name
FROM [dbo].[all_hesabat2] h INNER JOIN [dbo].[acounts] a ON a.ac_code = h.ac_code
WHERE h.kind <> N'رصيد افتتاحي'
GROUP BY h.ac_code, a.ac_name
GO

-- Branches that have movements (they cannot be deleted).
CREATE VIEW [dbo].[chek_dell] AS
SELECT h.branch_id
FROM [dbo].[all_hesabat2] h
GROUP BY h.branch_id
GO

-- Box movement lines: amount0 in, amount out, ss_kind the movement, oto/s_code the document number,
-- id_ky the document's key, ac_name the other side.
CREATE VIEW [dbo].[harakat2] AS
SELECT s.ac_r_date AS s_date, a.ac_name AS box_name, s.yr, s.branch_id, s.ac_maden AS amount0, s.ac_dayen AS amount,
    N'رصيد افتتاحي' AS ss_kind, 0 AS oto, 0 AS s_code, N'' AS id_ky, a.ac_code, N'رصيد افتتاحي' AS ac_name,
    N'' AS band, N'' AS fs_ref, N'' AS memo
FROM [dbo].[sub_acounts] s INNER JOIN [dbo].[acounts] a ON a.ac_code = s.ac_code AND a.ac_kind = N'صندوق'
UNION ALL
SELECT k.s_date, k.box_name, k.yr, k.branch_id, k.amount0, 0, N'قبض', k.s_code, k.s_code, k.id_ky, k.ac_code, k.ac_name, N'', k.ref, k.memo
FROM [dbo].[kabd] k
UNION ALL
SELECT s.s_date, s.box_name, s.yr, s.branch_id, 0, s.amount, N'صرف', s.s_code, s.s_code, s.id_ky, s.ac_code, s.ac_name, s.s_kind, N'', s.memo
FROM [dbo].[sarf] s
UNION ALL
SELECT t.s_date, t.from_box, t.yr, t.branch_id, 0, t.amount, N'تحويل صادر', t.s_code, t.s_code, t.id_ky, N'', t.to_box, N'', N'', t.memo
FROM [dbo].[trans] t
UNION ALL
SELECT t.s_date, t.to_box, t.yr, t.branch_id, t.amount, 0, N'تحويل وارد', t.s_code, t.s_code, t.id_ky, N'', t.from_box, N'', N'', t.memo
FROM [dbo].[trans] t
UNION ALL
SELECT f.fs_date, f.box_name, f.yr, f.branch_id, f.fs_madfo, 0, N'بيع', f.fs_code, f.fs_code, f.id_ky, f.ac_code, f.ac_name, N'', f.fs_ref, f.fs_memo
FROM [dbo].[f_sale] f WHERE f.fs_madfo <> 0
UNION ALL
SELECT f.fs_date, f.box_name, f.yr, f.branch_id, 0, f.fs_madfo, N'مرتجع بيع', f.fs_code, f.fs_code, f.id_ky, f.ac_code, f.ac_name, N'', f.fs_ref, f.fs_memo
FROM [dbo].[re_sale] f WHERE f.fs_madfo <> 0
UNION ALL
SELECT f.fs_date, f.box_name, f.yr, f.branch_id, 0, f.fs_madfo, N'شراء', f.fs_code, f.fs_code, f.id_ky, f.ac_code, f.ac_name, N'', f.fs_ref, f.fs_memo
FROM [dbo].[f_purch] f WHERE f.fs_madfo <> 0
UNION ALL
SELECT f.fs_date, f.box_name, f.yr, f.branch_id, f.fs_madfo, 0, N'مرتجع شراء', f.fs_code, f.fs_code, f.id_ky, f.ac_code, f.ac_name, N'', f.fs_ref, f.fs_memo
FROM [dbo].[f_re_purch] f WHERE f.fs_madfo <> 0
GO

-- Signed box movements: raseed = in - out.
CREATE VIEW [dbo].[harakat] AS
SELECT h.s_date, h.box_name, h.yr, h.branch_id, h.ss_kind, h.oto, h.amount0 - h.amount AS raseed
FROM [dbo].[harakat2] h
GO

-- Receipts that paid an invoice (f_id_ky = the invoice's id_ky; amount0 = the part of the receipt applied to it).
CREATE VIEW [dbo].[doff] AS
SELECT sk.f_id_ky, k.s_date, k.oto, k.s_code, k.ref, sk.amount0, k.memo, k.box_name, k.id_ky
FROM [dbo].[sub_kabd] sk INNER JOIN [dbo].[kabd] k ON k.id_ky = sk.k_id_ky
GO

-- Vouchers with their posting state (unposted: lok 0, gor_id 0, gor_id_ky '').
CREATE VIEW [dbo].[sand_gor01] AS
SELECT N'سند قبض' AS snd_kind, k.oto, k.s_code, k.s_date, k.id_ky, k.yr, k.branch_id, k.lok, k.gor_id, k.gor_id_ky
FROM [dbo].[kabd] k
UNION ALL
SELECT N'سند صرف', s.oto, s.s_code, s.s_date, s.id_ky, s.yr, s.branch_id, s.lok, s.gor_id, s.gor_id_ky
FROM [dbo].[sarf] s
UNION ALL
SELECT N'سند تحويل', t.oto, t.s_code, t.s_date, t.id_ky, t.yr, t.branch_id, t.lok, t.gor_id, t.gor_id_ky
FROM [dbo].[trans] t
GO

-- Stock movements per item unit and store: opening stock, purchases and sales returns in, sales and purchase returns out.
CREATE VIEW [dbo].[f_in_1] AS
SELECT r.k_code, r.k_unit_nom, r.k_unit_name, r.stor_id, r.stor_name, r.first_count AS qty, r.yr, r.branch_id
FROM [dbo].[kinds_frist_r] r
UNION ALL
SELECT l.sf_k_code, l.sf_k_unit_nom, l.sf_k_unit_name, f.stor_id, f.stor_name, l.sf_count, f.yr, f.branch_id
FROM [dbo].[sub_purch] l INNER JOIN [dbo].[f_purch] f ON f.id_ky = l.id_ky
UNION ALL
SELECT l.sf_k_code, l.sf_k_unit_nom, l.sf_k_unit_name, f.stor_id, f.stor_name, 0 - l.sf_count, f.yr, f.branch_id
FROM [dbo].[sf_sale] l INNER JOIN [dbo].[f_sale] f ON f.id_ky = l.id_ky
UNION ALL
SELECT l.sf_k_code, l.sf_k_unit_nom, l.sf_k_unit_name, f.stor_id, f.stor_name, l.sf_count, f.yr, f.branch_id
FROM [dbo].[sub_re_sale] l INNER JOIN [dbo].[re_sale] f ON f.id_ky = l.id_ky
UNION ALL
SELECT l.sf_k_code, l.sf_k_unit_nom, l.sf_k_unit_name, f.stor_id, f.stor_name, 0 - l.sf_count, f.yr, f.branch_id
FROM [dbo].[sub_re_purch] l INNER JOIN [dbo].[f_re_purch] f ON f.id_ky = l.id_ky
GO

-- Closing stock per item, unit, store, year and branch.
CREATE VIEW [dbo].[f_in_2] AS
SELECT i.k_code, i.k_unit_nom, i.k_unit_name, i.stor_id, i.stor_name, SUM(i.qty) AS raseed, i.yr, i.branch_id
FROM [dbo].[f_in_1] i
GROUP BY i.k_code, i.k_unit_nom, i.k_unit_name, i.stor_id, i.stor_name, i.yr, i.branch_id
GO

-- VAT lines, one per document: kind = all_tax's document list, ex = its category list, k = the VAT return row
-- ('1'-'5' sales, 'r1'-'r5' sales returns, 'p1'-'p5' purchases, '16' returns of standard-rated purchases,
-- 'sr1' expenses with VAT); tax_dayen output VAT, tax_maden input VAT; bal_tax = amount collected or paid.
CREATE VIEW [dbo].[tax_detail_02] AS
SELECT N'فواتير البيع' AS kind,
    CASE f.ex_nom WHEN 2 THEN N'المبيعات لدول مجلس التعاون التي تطبق الضريبة' WHEN 3 THEN N'المبيعات الخاضعة للنسبة صفر' WHEN 4 THEN N'الصادرات' WHEN 5 THEN N'المبيعات المعفاه' ELSE N'المبيعات الخاضعة للنسبة الأساسية' END AS ex,
    CASE f.ex_nom WHEN 2 THEN N'2' WHEN 3 THEN N'3' WHEN 4 THEN N'4' WHEN 5 THEN N'5' ELSE N'1' END AS k,
    f.oto, f.fs_date, f.fs_code, f.ac_code, f.ac_name, f.fs_total AS sf_b_total, f.fs_khasm_c AS sf_khasm_c, f.fs_safi AS sf_a_total,
    f.f_tax AS tax_dayen, 0 AS tax_maden, f.fs_safi_a AS sf_total, f.stor_name, f.branch_id, f.yr, f.fs_madfo AS bal_tax
FROM [dbo].[f_sale] f
UNION ALL
SELECT N'مرتجع البيع',
    CASE f.ex_nom WHEN 2 THEN N'المبيعات لدول مجلس التعاون التي تطبق الضريبة' WHEN 3 THEN N'المبيعات الخاضعة للنسبة صفر' WHEN 4 THEN N'الصادرات' WHEN 5 THEN N'المبيعات المعفاه' ELSE N'المبيعات الخاضعة للنسبة الأساسية' END,
    CASE f.ex_nom WHEN 2 THEN N'r2' WHEN 3 THEN N'r3' WHEN 4 THEN N'r4' WHEN 5 THEN N'r5' ELSE N'r1' END,
    f.oto, f.fs_date, f.fs_code, f.ac_code, f.ac_name, f.fs_total, f.fs_khasm_c, f.fs_safi,
    0, f.f_tax, f.fs_safi_a, f.stor_name, f.branch_id, f.yr, f.fs_madfo
FROM [dbo].[re_sale] f
UNION ALL
SELECT N'فواتير الشراء',
    CASE f.ex_nom WHEN 2 THEN N'المشتريات لدول مجلس التعاون التي تطبق الضريبة' WHEN 3 THEN N'المشتريات الخاضعة للنسبة صفر' WHEN 4 THEN N'الإستيرادات' WHEN 5 THEN N'المشتريات المعفاه' ELSE N'المشتريات الخاضعة للنسبة الأساسية' END,
    CASE f.ex_nom WHEN 2 THEN N'p3' WHEN 3 THEN N'p4' WHEN 4 THEN N'p2' WHEN 5 THEN N'p5' ELSE N'p1' END,
    f.oto, f.fs_date, f.fs_code, f.ac_code, f.ac_name, f.fs_total, f.fs_khasm_c, f.fs_safi,
    0, f.f_tax, f.fs_safi_a, f.stor_name, f.branch_id, f.yr, f.fs_madfo
FROM [dbo].[f_purch] f
UNION ALL
SELECT N'مرتجع الشراء',
    CASE f.ex_nom WHEN 2 THEN N'المشتريات لدول مجلس التعاون التي تطبق الضريبة' WHEN 3 THEN N'المشتريات الخاضعة للنسبة صفر' WHEN 4 THEN N'الإستيرادات' WHEN 5 THEN N'المشتريات المعفاه' ELSE N'المشتريات الخاضعة للنسبة الأساسية' END,
    CASE f.ex_nom WHEN 2 THEN N'rp3' WHEN 3 THEN N'rp4' WHEN 4 THEN N'rp2' WHEN 5 THEN N'rp5' ELSE N'16' END,
    f.oto, f.fs_date, f.fs_code, f.ac_code, f.ac_name, f.fs_total, f.fs_khasm_c, f.fs_safi,
    f.f_tax, 0, f.fs_safi_a, f.stor_name, f.branch_id, f.yr, f.fs_madfo
FROM [dbo].[f_re_purch] f
UNION ALL
SELECT N'مصروفات', N'المشتريات الخاضعة للنسبة الأساسية', N'sr1',
    s.oto, s.s_date, s.s_code, s.ac_code, s.ac_name, s.amount - s.s_tax, 0, s.amount - s.s_tax,
    0, s.s_tax, s.amount, N'', s.branch_id, s.yr, s.amount
FROM [dbo].[sarf] s WHERE s.s_tax <> 0
GO

CREATE VIEW [dbo].[tax_detail_02_m] AS
SELECT t.kind, t.ex, t.k, t.oto, t.fs_date, t.fs_code, t.ac_code, t.ac_name, t.sf_b_total, t.sf_khasm_c, t.sf_a_total,
    t.tax_dayen, t.tax_maden, t.sf_total, t.stor_name, t.branch_id, t.yr, t.bal_tax
FROM [dbo].[tax_detail_02] t
GO

-- The VAT return's source (all_tax.Button7 sums it by k).
CREATE VIEW [dbo].[tax_detail_01] AS
SELECT t.fs_date, t.branch_id, t.yr, t.ac_code, t.ex, t.kind, t.k, t.sf_a_total, t.tax_dayen, t.tax_maden
FROM [dbo].[tax_detail_02] t
GO

-- ===== Seed =====

INSERT INTO [dbo].[Branche_props] ([branch_id], [Branche_copmpany_a], [Branche_copmpany_e], [Branche_eta], [Branche_ete], [Branche_curncy], [Branche_sub_curncy], [Branche_tax_ok], [Branche_tax_valu], [Branche_doc_path], [Branche_CashBoxID], [Branche_CashBoxName], [Branche_mindate])
VALUES (1, N'الفرع الرئيسي', N'Main Branch', N'', N'', N'ريال', N'هللة', 1, 15, N'', N'1201', N'الصندوق الرئيسي', '2025-01-01')
GO

INSERT INTO [dbo].[GeneralProps] ([General_copmpany_a], [General_eta], [General_copmpany_e], [General_ete], [General_acount1], [General_acount2], [General_acount3], [General_acount4], [General_lbl_sale1], [General_lbl_sale2], [General_lbl_sale3], [General_p_cost], [General_g_cost], [General_ent_cost], [General_use_serial], [General_separeat], [General_fasl], [General_bak], [nombers])
VALUES (N'الشركة', N'', N'Company', N'', N'1100', N'2100', N'1300', N'1200', N'سعر البيع 1', N'سعر البيع 2', N'سعر البيع 3', N'1', N'1', N'1', 0, 0, 1, N'C:\welnerex\Backup', N'إنجليزية')
GO

INSERT INTO [dbo].[edahat] ([nakd], [re_s_nakd], [nakd_purch], [re_p_nakd], [a04], [a07])
VALUES (N'', N'', N'', N'', N'1200', N'1201')
GO

-- The parent account of the boxes (edahat.a04) and the first box.
INSERT INTO [dbo].[acounts] ([ac_kind], [ac_code], [ac_name], [AccID], [ac_grop], [ac_r_date], [ParAcc], [ParDes], [Final], [AccLevel], [Acctype], [Public_ac], [tot], [Branch_Id])
VALUES (N'حساب آخر', N'1200', N'الصناديق والبنوك', N'1200', N'', '2026-01-01', N'', N'', 0, 4, 1, 1, N'1200:الصناديق والبنوك', 1)
GO

INSERT INTO [dbo].[acounts] ([ac_kind], [ac_code], [ac_name], [AccID], [ac_grop], [ac_r_date], [ParAcc], [ParDes], [Final], [AccLevel], [Acctype], [Public_ac], [tot], [Branch_Id])
VALUES (N'صندوق', N'1201', N'الصندوق الرئيسي', N'1201', N'', '2026-01-01', N'1200', N'الصناديق والبنوك', 1, 5, 2, 1, N'1201:الصندوق الرئيسي', 1)
GO

INSERT INTO [dbo].[box] ([box_name], [AccID]) VALUES (N'الصندوق الرئيسي', N'1201')
GO

INSERT INTO [dbo].[stors] ([stor_id], [stor_name], [AccID], [default_box], [default_sale]) VALUES (1, N'المخزن الرئيسي', N'', N'الصندوق الرئيسي', N'سعر البيع 1')
GO

INSERT INTO [dbo].[units] ([unit_name]) VALUES (N'حبة')
GO

INSERT INTO [dbo].[form_s] ([name_a]) VALUES (N'بلا')
GO

INSERT INTO [dbo].[inv_kind] ([kind], [k_name], [defult], [img_name], [descr]) VALUES (N'فاتورة مبيعات', N'فاتورة نطاق المملكة', N'فاتورة نطاق المملكة', N'inv01.jpg', N'فاتورة ضريبية')
GO
INSERT INTO [dbo].[inv_kind] ([kind], [k_name], [defult], [img_name], [descr]) VALUES (N'فاتورة مبيعات', N'فاتورة خاصة', N'فاتورة نطاق المملكة', N'inv02.jpg', N'فاتورة بتصميم خاص')
GO
INSERT INTO [dbo].[inv_kind] ([kind], [k_name], [defult], [img_name], [descr]) VALUES (N'عرض أسعار', N'عرض أسعار', N'عرض أسعار', N'ard01.jpg', N'عرض أسعار')
GO
INSERT INTO [dbo].[inv_kind] ([kind], [k_name], [defult], [img_name], [descr]) VALUES (N'مردودات مبيعات', N'مردودات مبيعات', N'مردودات مبيعات', N're_sale01.jpg', N'مردودات مبيعات')
GO
INSERT INTO [dbo].[inv_kind] ([kind], [k_name], [defult], [img_name], [descr]) VALUES (N'مشتريات', N'فاتورة مشتريات', N'فاتورة مشتريات', N'purch01.jpg', N'فاتورة مشتريات')
GO
INSERT INTO [dbo].[inv_kind] ([kind], [k_name], [defult], [img_name], [descr]) VALUES (N'مردودات مشتريات', N'مردودات مشتريات', N'مردودات مشتريات', N're_purch01.jpg', N'مردودات مشتريات')
GO
INSERT INTO [dbo].[inv_kind] ([kind], [k_name], [defult], [img_name], [descr]) VALUES (N'سند جرد', N'سند جرد', N'سند جرد', N'gard01.jpg', N'سند جرد')
GO
INSERT INTO [dbo].[inv_kind] ([kind], [k_name], [defult], [img_name], [descr]) VALUES (N'سند تسوية', N'سند تسوية', N'سند تسوية', N'tas01.jpg', N'سند تسوية')
GO

INSERT INTO [dbo].[users] ([User_ID], [U_username], [U_pasward], [u_level], [u_email], [u_mobile], [defult_box_name], [Defult_BoxID], [defult_Branch_Name], [Defult_BranchID], [Defult_Stor_Name], [Defult_StorID],
    [a01], [a02], [a03], [a04], [a05], [a06], [a07], [a08], [a09], [a81], [b01], [b02], [b03], [b04], [b05], [b06],
    [b07], [b08], [b09], [c01], [c02], [c03], [c04], [c05], [s01], [s02], [s03], [s04], [s05], [s06], [s07], [s08],
    [s09], [s10], [s11], [s12], [s13], [s14], [s15], [s16], [s17], [s18], [s19], [s20], [s21], [s22], [s23], [s24],
    [s25], [s26], [s27], [s28], [s29], [s30], [s31], [d01], [d11], [d12], [d13], [d21], [d22], [d23], [d31], [d32],
    [d33], [d41], [d51], [f01], [f11], [f21], [f31], [g01], [g02], [g03], [g04], [h01], [i01], [j01], [j02], [j03],
    [j04], [k01], [l01], [m01], [ent_open], [ent_add], [ent_edit], [ent_dell], [ent_tas], [tar], [rep03], [rep04],
    [eshtrak], [cost_view], [reph_view], [view_user2], [cash], [view_t]
)
VALUES (1, N'admin', N'123', N'مسؤول', N'', N'', N'الصندوق الرئيسي', N'1201', N'الفرع الرئيسي', 1, N'المخزن الرئيسي', 1,
    1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1,
    1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1,
    1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1
)
GO

INSERT INTO [dbo].[user_year] ([User_ID], [U_username], [yr]) VALUES (1, N'admin', 2025)
GO
INSERT INTO [dbo].[user_year] ([User_ID], [U_username], [yr]) VALUES (1, N'admin', 2026)
GO
INSERT INTO [dbo].[UserBarnch] ([User_ID], [U_username], [BranchID], [BarnchName]) VALUES (1, N'admin', 1, N'الفرع الرئيسي')
GO
INSERT INTO [dbo].[UserBox] ([User_ID], [U_username], [BoxID], [BoxName]) VALUES (1, N'admin', N'1201', N'الصندوق الرئيسي')
GO
INSERT INTO [dbo].[UserStor] ([User_ID], [U_username], [StorID], [StorName]) VALUES (1, N'admin', 1, N'المخزن الرئيسي')
GO
