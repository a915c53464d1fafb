''' <summary>
''' Holds the application's shared state as public module-level fields: company and branch settings,
''' the current user's flags, printer and account-code choices, SQL text, and SMS, PDF and FTP
''' options. A VB Module is implicitly shared, so each field has a single copy for the running
''' application and can be read or written anywhere in the project without qualification.
''' Initializers set the defaults before first use. Most strings start empty and most Booleans start
''' False, so code that reads a field before anything assigns it sees those defaults. There are no
''' methods here; values change only when other code assigns them, so the order of those assignments
''' decides what each later reader sees.
''' </summary>
Module GlobalVariables
    ''' <summary>
    ''' Has no initializer, so it holds Date.MinValue until assigned, and in VB a comparison of it
    ''' with Nothing is True at that point.
    ''' </summary>
    Public c_def_date As Date
    ''' <summary>
    ''' Starts as the text "1", not empty, so a test for an empty string is False before any
    ''' assignment.
    ''' </summary>
    Public cr_nom As String = "1"


    ''' <summary>
    ''' Fields with the Branche_ and General_ prefixes are separate variables even where the rest of
    ''' the name matches; writing one never updates the other, so code that needs both must assign
    ''' each.
    ''' </summary>
    Public Branche_logopath As String = ""
    Public General_copmpany_e_t As String = ""
    Public General_copmpany_a_t As String = ""
    Public General_ete_t As String = ""
    Public General_eta_t As String = ""
    Public General_logopath As String = ""
    Public General_u_VATID As String = ""
    Public General_u_GroupVATID As String = ""
    Public Branche_copmpany_e_t As String = ""
    Public Branche_copmpany_a_t As String = ""
    Public Branche_eta_t As String = ""
    Public Branche_ete_t As String = ""
    Public Branche_taz_t As String = ""
    Public g_ac As String = ""
    Public Branche_gcurncy As String = ""
    Public Branche_gsub_curncy As String = ""
    Public Separated_inv As String = ""
    Public Separated_Cash As String = ""
    Public Separated_acounts As String = ""
    Public Separated_ac_kind As String = ""
    Public u_level As String = ""
    Public u_User_ID As String = ""
    Public repet As Boolean = False
    ''' <summary>
    ''' The tax flag and its two strings are independent; setting the flag to True does not fill
    ''' Branche_tax_file0 or Branche_tax_valu0, which stay empty until assigned.
    ''' </summary>
    Public Branche_tax_ok0 As Boolean = False
    Public Branche_tax_file0 As String = ""
    Public Branche_tax_valu0 As String = ""
    Public tax_view0 As Boolean = False
    Public u_color As Boolean = False

    Public u_ed01 As Boolean = False
    Public u_ed02 As Boolean = False
    Public u_view_t As Boolean = False
    Public u_view_shad As Boolean = False
    Public Branche_u_use_server_date As Boolean = False
    Public tax_view_a0 As Boolean = False
    Public u_h_aten As Boolean = False
    ''' <summary>
    ''' These five u_ent_ flags start False, so each reads as off until something assigns it.
    ''' </summary>
    Public u_ent_open As Boolean = False
    Public u_ent_add As Boolean = False
    Public u_ent_edit As Boolean = False
    Public u_ent_dell As Boolean = False
    Public u_ent_tas As Boolean = False
    Public u_tar As Boolean = False
    ''' <summary>
    ''' These three flags default to True, unlike most Booleans in the module, so they read as on
    ''' before any settings are loaded.
    ''' </summary>
    Public Branche_v_hed_1_t As Boolean = True
    Public Branche_v_hed_2_t As Boolean = True
    Public Branche_v_hed_3_t As Boolean = True
    Public Branche_u_miz_ok As Boolean = False
    ''' <summary>
    ''' These four settings are strings, not numbers; converting the empty default with CInt throws
    ''' InvalidCastException, while Val returns 0.
    ''' </summary>
    Public Branche_u_miz_tall As String = ""
    Public Branche_u_miz_begn As String = ""
    Public Branche_u_miz_code As String = ""
    Public Branche_u_miz_wzn As String = ""
    Public General_u_use_serial As Boolean = False
    Public General_u_p_cost As String = ""
    ''' <summary>
    ''' Starts as "1" while General_u_p_cost above starts empty, so the two differ until assigned.
    ''' </summary>
    Public General_ent_p_cost As String = "1"
    ''' <summary>
    ''' Defaults to True, as does p_v_t below.
    ''' </summary>
    Public Branche_p_rassed As Boolean = True
    Public General_u_fasl As Boolean = False
    Public General_u_separeat As Boolean = False
    Public p_v_t As Boolean = True
    Public uu_ss As String = ""
    Public Branche_prop_ed01 As String = ""
    Public Branche_prop_ed02 As String = ""
    Public Branche_doc_path As String = ""

    ''' <summary>
    ''' Every flag in this and the following lettered u_ groups starts False, so any check on one
    ''' reads as off until it is assigned.
    ''' </summary>
    Public u_a01 As Boolean = False
    Public u_a02 As Boolean = False
    Public u_a03 As Boolean = False
    Public u_a04 As Boolean = False
    Public u_a05 As Boolean = False
    Public u_a06 As Boolean = False
    Public u_a07 As Boolean = False
    Public u_a08 As Boolean = False
    Public u_a09 As Boolean = False

    ''' <summary>
    ''' The numbering has gaps: u_b09 is followed by u_b11 and u_b21, so the suffixes are not a
    ''' contiguous range.
    ''' </summary>
    Public u_b01 As Boolean = False
    Public u_b02 As Boolean = False
    Public u_b03 As Boolean = False
    Public u_b04 As Boolean = False
    Public u_b05 As Boolean = False
    Public u_b06 As Boolean = False
    Public u_b07 As Boolean = False
    Public u_b08 As Boolean = False
    Public u_b09 As Boolean = False
    Public u_b11 As Boolean = False
    Public u_b21 As Boolean = False

    Public u_c01 As Boolean = False
    Public u_c02 As Boolean = False
    Public u_c03 As Boolean = False
    Public u_c04 As Boolean = False
    Public u_c05 As Boolean = False


    ''' <summary>
    ''' These flags run without gaps from u_s01 to u_s32.
    ''' </summary>
    Public u_s01 As Boolean = False
    Public u_s02 As Boolean = False
    Public u_s03 As Boolean = False
    Public u_s04 As Boolean = False
    Public u_s05 As Boolean = False
    Public u_s06 As Boolean = False
    Public u_s07 As Boolean = False
    Public u_s08 As Boolean = False
    Public u_s09 As Boolean = False
    Public u_s10 As Boolean = False
    Public u_s11 As Boolean = False
    Public u_s12 As Boolean = False
    Public u_s13 As Boolean = False
    Public u_s14 As Boolean = False
    Public u_s15 As Boolean = False
    Public u_s16 As Boolean = False
    Public u_s17 As Boolean = False
    Public u_s18 As Boolean = False
    Public u_s19 As Boolean = False
    Public u_s20 As Boolean = False
    Public u_s21 As Boolean = False
    Public u_s22 As Boolean = False
    Public u_s23 As Boolean = False
    Public u_s24 As Boolean = False
    Public u_s25 As Boolean = False
    Public u_s26 As Boolean = False
    Public u_s27 As Boolean = False
    Public u_s28 As Boolean = False
    Public u_s29 As Boolean = False
    Public u_s30 As Boolean = False
    Public u_s31 As Boolean = False
    Public u_s32 As Boolean = False


    ''' <summary>
    ''' Suffixes here are 01, then 11 to 13, 21 to 23, 31 to 33, 41 and 51, so code that builds
    ''' names by counting 01, 02, 03 would not match them.
    ''' </summary>
    Public u_d01 As Boolean = False
    Public u_d11 As Boolean = False
    Public u_d12 As Boolean = False
    Public u_d13 As Boolean = False
    Public u_d21 As Boolean = False
    Public u_d22 As Boolean = False
    Public u_d23 As Boolean = False
    Public u_d31 As Boolean = False
    Public u_d32 As Boolean = False
    Public u_d33 As Boolean = False
    Public u_d41 As Boolean = False
    Public u_d51 As Boolean = False
    Public u_eshtrak As Boolean = False

    Public u_e01 As Boolean = False
    Public u_e11 As Boolean = False
    Public u_e12 As Boolean = False
    Public u_e13 As Boolean = False
    Public u_e21 As Boolean = False
    Public u_e22 As Boolean = False
    Public u_e23 As Boolean = False
    Public u_e31 As Boolean = False
    Public u_e41 As Boolean = False
    Public u_e51 As Boolean = False

    Public u_f01 As Boolean = False
    Public u_f11 As Boolean = False
    ''' <summary>
    ''' u_a81, u_a91 and u_a101 are declared here, apart from u_a01 to u_a09, and the last suffix
    ''' has three digits.
    ''' </summary>
    Public u_a81 As Boolean = False
    Public u_ms As Boolean = False
    Public u_a91 As Boolean = False
    Public u_a101 As Boolean = False
    Public u_f21 As Boolean = False
    Public u_f31 As Boolean = False
    Public u_g01 As Boolean = False
    Public u_g02 As Boolean = False
    Public u_g03 As Boolean = False
    Public u_g04 As Boolean = False

    Public u_h01 As Boolean = False
    Public u_i01 As Boolean = False

    Public u_j01 As Boolean = False
    Public u_j02 As Boolean = False
    Public u_j03 As Boolean = False
    Public u_j04 As Boolean = False

    Public u_k01 As Boolean = False

    Public u_l01 As Boolean = False

    Public u_m01 As Boolean = False
    Public def_box As String = ""
    Public reph_view As Boolean = False
    Public inv_kind As String = ""
    Public ard_kind As String = ""
    Public re_sale_kind As String = ""
    Public purch_kind As String = ""
    Public re_purch_kind As String = ""
    ''' <summary>
    ''' The Integer literal 0 is converted to the String "0" when the module initializes, which
    ''' compiles only with Option Strict Off; the field therefore starts as "0", not empty, and
    ''' nakd_purch below does the same.
    ''' </summary>
    Public nakd As String = 0
    Public nakd_t As String = ""
    Public nakd_tax As Boolean = False
    Public nakd_purch As String = 0
    Public nakd_purch_t As String = ""
    Public nakd_purch_tax As Boolean = False
    ''' <summary>
    ''' Each of these string fields starts empty and has one copy for the whole application, so text
    ''' stored by one caller replaces whatever another caller stored before.
    ''' </summary>
    Public SQLstr_users2 As String = ""
    Public SQLstr_users As String = ""
    Public SQLstrACC As String = ""
    Public SQLstr_gornal As String = ""
    Public SQLstr_sub_gornal As String = ""
    Public SQLstr_acounts As String = ""
    Public SQLstr_props As String = ""
    Public SQLstr_props2 As String = ""
    Public SQLstr_kinds As String = ""
    Public SQLstr_f_sale As String = ""
    Public SQLstr_sf_sale As String = ""
    Public SQLstr_t_group As String = ""
    Public SQLstr_docs_for_all As String = ""
    Public SQLstr_entag As String = ""
    Public SQLstr_sub2_entag As String = ""
    Public SQLstr_branches As String = ""
    Public SQLstr_DBox As String = ""
    Public SQLstr_t_group_units As String = ""
    Public SQLstr_t_khamat As String = ""
    Public s1 As String = ""
    Public s2 As String = ""
    Public SQLstr_sarf As String = ""
    Public SQLstr_kabd As String = ""
    Public SQLsub_kabd As String = ""
    Public SQLstr_trans As String = ""
    Public sql_kind_first As String = ""
    Public sql_kind_units As String = ""
    Public SQLstr0 As String = ""
    Public SQLstr_f_purch As String = ""
    Public SQLstr_sub_purch As String = ""
    Public SQLstr_f_re_purch As String = ""
    Public SQLstr_sub_re_purch As String = ""
    Public SQLstr_re_sale As String = ""
    Public SQLstr_sub_re_sale As String = ""
    Public SQLstr_ard As String = ""
    Public SQLstr_sub_ard As String = ""
    Public SQLstr_gard As String = ""
    Public SQLstr_sub_gard As String = ""
    Public SQLstr_sub_entag1 As String = ""
    Public SQLstr_sub_entag2 As String = ""
    Public SQLstr_stor_trans As String = ""
    Public SQLstr_sub_stor_trans As String = ""
    Public SQLstr_tas As String = ""
    Public SQLstr_sub_tas As String = ""
    Public str_bar As String = ""
    ''' <summary>
    ''' Unlike the u_ flag groups above, these are strings, so a test such as If u_v_f1 Then
    ''' converts the text, and CBool of the empty default throws InvalidCastException.
    ''' </summary>
    Public u_v_f1 As String = ""
    Public u_v_f2 As String = ""
    Public u_v_f3 As String = ""
    Public u_v_f4 As String = ""
    Public u_v_f5 As String = ""
    Public u_v_f6 As String = ""
    Public u_v_f7 As String = ""
    Public u_v_f8 As String = ""
    Public u_v_f_hala As String = ""
    Public u_reph_view As String = ""
    Public u_cost_view As String = ""
    Public view_user2 As String = ""

    ''' <summary>
    ''' These are strings too, with the same conversion rule as the u_v_f fields.
    ''' </summary>
    Public v_chk1 As String = ""
    Public v_chk2 As String = ""
    Public v_chk3 As String = ""
    Public v_chk4 As String = ""
    Public v_chk5 As String = ""
    Public v_chk6 As String = ""
    Public v_chk7 As String = ""
    Public v_chk8 As String = ""
    Public v_chk9 As String = ""

    Public u_par_printer As String = ""
    Public u_par_kind As String = ""
    Public u_invoice_printer As String = ""
    Public u_invoice_printer_2 As String = ""
    Public u_else_printer As String = ""
    Public u_defult_form As String = ""
    ''' <summary>
    ''' Stored as a string; its empty default gives 0 through Val but throws through CInt.
    ''' </summary>
    Public u_print_count As String = ""
    Public u_print_kind As String = ""
    ''' <summary>
    ''' The four prefixes f1_, re_s_, f_p_ and re_p_ each carry net, tax, erad and khasm codes; only
    ''' the f1_ group also has a name field.
    ''' </summary>
    Public f1_net_code As String = ""
    Public f1_net_name As String = ""
    Public f1_tax_code As String = ""
    Public f1_erad_code As String = ""
    Public f1_khasm_code As String = ""
    Public re_s_net_code As String = ""
    Public re_s_tax_code As String = ""
    Public re_s_erad_code As String = ""
    Public re_s_khasm_code As String = ""
    Public f_p_net_code As String = ""
    Public f_p_tax_code As String = ""
    Public f_p_erad_code As String = ""
    Public f_p_khasm_code As String = ""
    Public re_p_net_code As String = ""
    Public re_p_tax_code As String = ""
    Public re_p_erad_code As String = ""
    Public re_p_khasm_code As String = ""
    ''' <summary>
    ''' Both Integers start at 0, so 0 is what a reader gets before a year or branch is assigned,
    ''' while c_Branch_name stays empty.
    ''' </summary>
    Public curnt_year As Integer = 0
    Public c_Branch_Id As Integer = 0
    Public c_Branch_name As String = ""
    Public u_rep03 As String = ""
    Public u_rep04 As String = ""
    Public u_am_raseed As String = ""
    Public u_end_prog As String = ""
    Public u_cash As String = ""
    Public u_v_image As String = ""
    ''' <summary>
    ''' These Boolean flags are separate from the string fields Separated_inv, Separated_Cash,
    ''' Separated_acounts and Separated_ac_kind near the top; assigning one kind does not change the
    ''' other.
    ''' </summary>
    Public G_SeparatKinds As Boolean = False
    Public G_SeparatCustomar As Boolean = False
    Public G_SeparatInvoice As Boolean = False
    Public G_SeparatMony As Boolean = False
    Public G_SeparatGornal As Boolean = False
    ''' <summary>
    ''' Kept as a string even though it sits among branch settings; a numeric use must convert it,
    ''' and the empty default throws under CInt.
    ''' </summary>
    Public B_Branche_BarCodeLenth As String = ""
    Public B_Branche_ShamelFroKinds As Boolean = False
    Public Branche_DefultMemo As String = ""
    '################### SMS
    Public Branch_SMS_Sender As String = ""
    ''' <summary>
    ''' The SMS strings start empty and the three SMS flags below start False; each field is
    ''' assigned on its own, so a flag can be True while its text fields are still empty.
    ''' </summary>
    Public Branch_SMS_UName As String = ""
    Public Branch_SMS_Password As String = ""
    Public Branch_SMS_Geat As String = ""
    Public Branch_SMS_Text_1 As String = ""
    Public Branch_SMS_Text_2 As String = ""
    Public Branch_SMS_Text_3 As String = ""
    Public Branch_SMS_Heloo As Boolean = False
    Public Branch_SMS_Invoice As Boolean = False
    Public Branch_SMS_View As Boolean = False
    '##################  PDF
    Public Branch_InvoiceToPdfPath As String = ""
    ''' <summary>
    ''' This flag is independent of the two path strings, so it can be True while
    ''' Branch_InvoiceToPdfPath is still empty.
    ''' </summary>
    Public Branch_InvoiceToPdfPath_Ok As Boolean = False
    Public Branch_InvoiceToPdfPath_Web As String = ""
    '################## FTP
    Public Branch_FTPUpLoadTo As Boolean = False
    Public Branch_FTPLike As String = ""
    Public Branch_FTPUserName As String = ""
    Public Branch_FTPPassword As String = ""
    ''' <summary>
    ''' Each ID sits beside its name field as a separate string, so assigning an ID without its
    ''' matching name leaves the pair out of step.
    ''' </summary>
    Public Branch_Branche_CashBoxID As String = ""
    Public Branch_Branche_CashBoxName As String = ""
    Public Branch_Branche_visaBoxID As String = ""
    Public Branch_Branche_visaBoxName As String = ""
End Module
