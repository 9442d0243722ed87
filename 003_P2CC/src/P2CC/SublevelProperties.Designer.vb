Namespace P2CC
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SublevelProperties
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SublevelProperties))
        Me.lbldis14 = New System.Windows.Forms.Label()
        Me.lbldis11 = New System.Windows.Forms.Label()
        Me.lbldis12 = New System.Windows.Forms.Label()
        Me.cmb_skybox = New System.Windows.Forms.ComboBox()
        Me.lbldis13 = New System.Windows.Forms.Label()
        Me.cmb_light = New System.Windows.Forms.ComboBox()
        Me.chk_cloggedhole = New System.Windows.Forms.CheckBox()
        Me.cmb_unit = New System.Windows.Forms.ComboBox()
        Me.num_deadends = New System.Windows.Forms.NumericUpDown()
        Me.num_ratio = New System.Windows.Forms.NumericUpDown()
        Me.num_roomcount = New System.Windows.Forms.NumericUpDown()
        Me.chk_solidplane = New System.Windows.Forms.CheckBox()
        Me.chk_geyser = New System.Windows.Forms.CheckBox()
        Me.num_wraithtimer = New System.Windows.Forms.NumericUpDown()
        Me.lbldis15 = New System.Windows.Forms.Label()
        Me.lbldis16 = New System.Windows.Forms.Label()
        Me.lbldis9 = New System.Windows.Forms.Label()
        Me.btn_GeyserHelp = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.chk_seesaw = New System.Windows.Forms.CheckBox()
        Me.btn_Done = New System.Windows.Forms.Button()
        Me.btn_Waterwraith = New System.Windows.Forms.Button()
        Me.btn_OpenUnitDesigner = New System.Windows.Forms.Button()
        Me.lbl_WhySeperate = New System.Windows.Forms.Label()
        Me.btn_RatioHelp = New System.Windows.Forms.Button()
        Me.btn_musicHelp = New System.Windows.Forms.Button()
        Me.cmb_music = New System.Windows.Forms.ComboBox()
        Me.lbldis17 = New System.Windows.Forms.Label()
        Me.opt_musicnone = New System.Windows.Forms.RadioButton()
        Me.opt_musicrest = New System.Windows.Forms.RadioButton()
        Me.opt_musicnormal = New System.Windows.Forms.RadioButton()
        Me.cmb_lightTranslated = New System.Windows.Forms.ComboBox()
        Me.btn_EnemyCountHelp = New System.Windows.Forms.Button()
        Me.num_enemycountTotal = New System.Windows.Forms.NumericUpDown()
        Me.chk_customEnemyCount = New System.Windows.Forms.CheckBox()
        CType(Me.num_deadends, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_ratio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_roomcount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_wraithtimer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_enemycountTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbldis14
        '
        Me.lbldis14.AutoSize = True
        Me.lbldis14.BackColor = System.Drawing.Color.Transparent
        Me.lbldis14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldis14.ForeColor = System.Drawing.Color.White
        Me.lbldis14.Location = New System.Drawing.Point(448, 104)
        Me.lbldis14.Name = "lbldis14"
        Me.lbldis14.Size = New System.Drawing.Size(163, 24)
        Me.lbldis14.TabIndex = 44
        Me.lbldis14.Text = "Maximum Dead Ends"
        Me.lbldis14.UseCompatibleTextRendering = True
        '
        'lbldis11
        '
        Me.lbldis11.AutoSize = True
        Me.lbldis11.BackColor = System.Drawing.Color.Transparent
        Me.lbldis11.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldis11.ForeColor = System.Drawing.Color.White
        Me.lbldis11.Location = New System.Drawing.Point(25, 23)
        Me.lbldis11.Name = "lbldis11"
        Me.lbldis11.Size = New System.Drawing.Size(53, 34)
        Me.lbldis11.TabIndex = 38
        Me.lbldis11.Text = "Unit"
        Me.lbldis11.UseCompatibleTextRendering = True
        '
        'lbldis12
        '
        Me.lbldis12.AutoSize = True
        Me.lbldis12.BackColor = System.Drawing.Color.Transparent
        Me.lbldis12.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldis12.ForeColor = System.Drawing.Color.White
        Me.lbldis12.Location = New System.Drawing.Point(275, 23)
        Me.lbldis12.Name = "lbldis12"
        Me.lbldis12.Size = New System.Drawing.Size(95, 34)
        Me.lbldis12.TabIndex = 39
        Me.lbldis12.Text = "Lighting"
        Me.lbldis12.UseCompatibleTextRendering = True
        '
        'cmb_skybox
        '
        Me.cmb_skybox.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.cmb_skybox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_skybox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_skybox.FormattingEnabled = True
        Me.cmb_skybox.Items.AddRange(New Object() {"None", "Steel", "Wooden Floor", "Garden", "Ice Cavern", "Carpet", "Cavern"})
        Me.cmb_skybox.Location = New System.Drawing.Point(593, 55)
        Me.cmb_skybox.Name = "cmb_skybox"
        Me.cmb_skybox.Size = New System.Drawing.Size(98, 21)
        Me.cmb_skybox.TabIndex = 32
        '
        'lbldis13
        '
        Me.lbldis13.AutoSize = True
        Me.lbldis13.BackColor = System.Drawing.Color.Transparent
        Me.lbldis13.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldis13.ForeColor = System.Drawing.Color.White
        Me.lbldis13.Location = New System.Drawing.Point(590, 23)
        Me.lbldis13.Name = "lbldis13"
        Me.lbldis13.Size = New System.Drawing.Size(90, 34)
        Me.lbldis13.TabIndex = 40
        Me.lbldis13.Text = "Skybox"
        Me.lbldis13.UseCompatibleTextRendering = True
        '
        'cmb_light
        '
        Me.cmb_light.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.cmb_light.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_light.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_light.FormattingEnabled = True
        Me.cmb_light.Items.AddRange(New Object() {"bluefog00.ini", "chikahimi_metal_light_lv4.ini", "forest_2_siro_light.ini", "forest_3_light.ini", "hiroba_light.ini", "hiroba_toy_light_cha.ini", "houdai_light.ini", "jyoou_light_lv0.ini", "jyoou_light_lv1.ini", "jyoou_light_lv2.ini", "jyoou_light_lv3.ini", "jyoou_light_lv4_5.ini", "jyoou_light_lv6.ini", "key_light_lv0.ini", "key_light_lv1.ini", "king_light.ini", "kumomei_light_cha.ini", "kusachi_light_cha.ini", "kusachi_light_lv0.ini", "light.ini", "light_blue.ini", "metal_light_cha.ini", "metal_light_lv0.ini", "metal_light_lv1.ini", "metal_light_lv2.ini", "metal_light_lv3.ini", "metal_light_lv4.ini", "muraon_light_lv0.ini", "muraon_light_lv1.ini", "muraon_light_lv2.ini", "muraon_light_lv3.ini", "muraon_light_lv4.ini", "normal_light_cha.ini", "normal_light_lv0.ini", "normal_light_lv1.ini", "normal_light_lv2.ini", "normal_light_lv3.ini", "normal_light_lv4.ini", "oootakara_light.ini", "qchap_light.ini", "sirohana_light_lv0.ini", "sirohana_light_lv1.ini", "sirohana_light_lv2.ini", "sirohana_light_lv3.ini", "sirohana_light_lv4.ini", "sirohana_light_lv5.ini", "sniper_light_lv0.ini", "suityu_light_lv0.ini", "suityu_light_lv1.ini", "suityu_light_lv2.ini", "suityu_light_lv3.ini", "suityu_light_lv4.ini", "toy_light_cha.ini", "toy_light_lv0.ini", "toy_light_lv1.ini", "toy_light_lv2.ini", "toy_light_lv3.ini", "toy_light_lv4.ini", "tutorial_1_light.ini", "vs_10_light.ini", "vs_2_light.ini", "vs_6_light.ini", "vs_7_light.ini", "vs_8_light.ini", "yakushima_2_light.ini", "yakushima_3_16x17r_light.ini"})
        Me.cmb_light.Location = New System.Drawing.Point(279, -1)
        Me.cmb_light.Name = "cmb_light"
        Me.cmb_light.Size = New System.Drawing.Size(140, 21)
        Me.cmb_light.TabIndex = 31
        Me.cmb_light.Visible = False
        '
        'chk_cloggedhole
        '
        Me.chk_cloggedhole.AutoSize = True
        Me.chk_cloggedhole.BackColor = System.Drawing.Color.Transparent
        Me.chk_cloggedhole.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_cloggedhole.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_cloggedhole.ForeColor = System.Drawing.Color.White
        Me.chk_cloggedhole.Location = New System.Drawing.Point(187, 422)
        Me.chk_cloggedhole.Name = "chk_cloggedhole"
        Me.chk_cloggedhole.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chk_cloggedhole.Size = New System.Drawing.Size(177, 35)
        Me.chk_cloggedhole.TabIndex = 41
        Me.chk_cloggedhole.Text = "Clogged Hole"
        Me.chk_cloggedhole.UseCompatibleTextRendering = True
        Me.chk_cloggedhole.UseVisualStyleBackColor = False
        '
        'cmb_unit
        '
        Me.cmb_unit.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.cmb_unit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_unit.FormattingEnabled = True
        Me.cmb_unit.Items.AddRange(New Object() {"1_ABE_ari_metal.txt", "1_ABE_king_tsuchi.txt", "1_ABE_manp_boss_conc.txt", "1_ABE_mid1_boss_tsuchi.txt", "1_ABE_mid1_metal.txt", "1_ABE_mid1_tsuchi.txt", "1_ABE_vshit67_toy.txt", "1_MAT_cent2_tsuchi.txt", "1_MAT_danh_conc.txt", "1_MAT_h446_metal.txt", "1_MAT_hit224_cap_icap_metal.txt", "1_MAT_ike_kusachi.txt", "1_MAT_manp_2_conc.txt", "1_MAT_manp_conc.txt", "1_MAT_manq_2_conc.txt", "1_MAT_manq_conc.txt", "1_MAT_mid2_metal.txt", "1_MAT_mid2_tsuchi.txt", "1_MAT_north_boss_tsuchi.txt", "1_MAT_north_tsuchi.txt", "1_MAT_tower2_toy.txt", "1_MAT_vs_drypool_tile.txt", "1_MIYA_big_kusachi.txt", "1_MIYA_bunki_tile.txt", "1_MIYA_manh2_conc.txt", "1_MIYA_mid_toy.txt", "1_NARI_hit6x6_toy.txt", "1_NARI_hit6x7_toy.txt", "1_NARI_north4_tsuchi.txt", "1_NARI_ud_tile.txt", "1_units_5x5a_kusachi.txt", "1_units_a_conc.txt", "1_units_a_tile.txt", "1_units_big2_kusachi.txt", "1_units_boss_tsuchi.txt", "1_units_bunki_2_tile.txt", "1_units_bunki_tile.txt", "1_units_cent2_tsuchi.txt", "1_units_cent3_tsuchi.txt", "1_units_cent_tsuchi.txt", "1_units_dangomushi_tile.txt", "1_units_DKumo_conc.txt", "1_units_hit224_metal.txt", "1_units_hit6x6_yakushima_toy.txt", "1_units_houdai2_metal.txt", "1_units_houdai_metal.txt", "1_units_ike4_tsuchi.txt", "1_units_king_tsuchi.txt", "1_units_large_toy.txt", "1_units_manh_boss_conc.txt", "1_units_manh_conc.txt", "1_units_mid2_snow.txt", "1_units_mid2_tsuchi.txt", "1_units_mid_kusachi.txt", "1_units_nobo2_metal.txt", "1_units_nobo_metal.txt", "1_units_north_metal.txt", "1_units_north_snow.txt", "1_units_north_tutorial_snow.txt", "1_units_opan_toy.txt", "1_units_otakara_tile.txt", "1_units_purple_snow.txt", "1_units_queen_b_tsuchi.txt", "1_units_queen_c_tsuchi.txt", "1_units_sara_toy.txt", "1_units_snake_tsuchi.txt", "1_units_spiral_conc.txt", "1_units_torigoya_kusachi.txt", "1_units_tower2_toy.txt", "1_units_tower_toy.txt", "1_units_white_metal.txt", "1_unit_16x17r_conc.txt", "2_ABE_a_dry_tile.txt", "2_ABE_blk_cent2_tsuchi.txt", "2_ABE_blk_hit3_tsuchi.txt", "2_ABE_bunki_manp_tile.txt", "2_ABE_d_dry_tile.txt", "2_ABE_hit1_hit3_tsuchi.txt", "2_ABE_mid1_nor3_tsuchi.txt", "2_ABE_mid_big_kusachi.txt", "2_ABE_nobo2_nor22_metal.txt", "2_ABE_nor1_cen2_metal.txt", "2_ABE_nor1_hit43_metal.txt", "2_ABE_norhiba_blkhiba_tsuchi.txt", "2_ABE_north_snow_manh2.txt", "2_ABE_units_5x5a_mid_kusachi.txt", "2_MAT_5x5_mid_kusachi.txt", "2_MAT_ari_cent_metal.txt", "2_MAT_a_b_conc.txt", "2_MAT_a_m_conc.txt", "2_MAT_cent_mid2_tsuchi.txt", "2_MAT_cent_north_boss_tsuchi.txt", "2_MAT_cent_north_tsuchi.txt", "2_MAT_f_k_conc.txt", "2_MAT_h224_h443_tekiF_metal.txt", "2_MAT_h335_h447_metal.txt", "2_MAT_hit3_nor4_tsuchi.txt", "2_MAT_hit4_nor2_tsuchi.txt", "2_MAT_hit4_north_metal.txt", "2_MAT_kingA_kingB_tsuchi.txt", "2_MAT_manp_manq_conc.txt", "2_MAT_mid1_nor2_tsuchi.txt", "2_MAT_mid2_h443_tekiF_metal.txt", "2_MAT_sak1_sak2_snow.txt", "2_MAT_sak2_nor1_tsuchi.txt", "2_MAT_tak22_nor22_tile.txt", "2_NARI_hit3_nor3_tsuchi.txt", "2_NARI_hit4x7_small_toy.txt", "2_NARI_nor3_mid2_tsuchi.txt", "2_units_473_663_toy.txt", "2_units_5x5a_big_tekiF_kusachi.txt", "2_units_ari1_nor2_metal.txt", "2_units_ari_hit443_metal.txt", "2_units_ari_nobo_metal.txt", "2_units_blk1_nor4_tsuchi.txt", "2_units_cent_mid1_tsuchi.txt", "2_units_cent_mid2_tsuchi.txt", "2_units_cent_nor1_metal.txt", "2_units_cent_north_tsuchi.txt", "2_units_gw_l_conc.txt", "2_units_hit47_hit67_toy.txt", "2_units_ike2_hit1_tsuchi.txt", "2_units_ike2_ike3_snow.txt", "2_units_ike2_ike4_tsuchi.txt", "2_units_kingA_norhiba_tsuchi.txt", "2_units_mid1_nor22_metal.txt", "2_units_mid2_north_metal.txt", "2_units_mid2_north_snow.txt", "2_units_mid2_north_tsuchi.txt", "2_units_mid_ike_kusachi.txt", "2_units_northF_pool_tile.txt", "2_units_north_dry_tile.txt", "2_units_north_pool_tile.txt", "2_units_north_ud_tile.txt", "2_units_nor_tekiF_metal.txt", "2_units_Oashi_d_conc.txt", "2_units_Oashi_s_yuko_conc.txt", "2_units_pool_dry_tile.txt", "2_units_sara_sara2_toy.txt", "2_units_small2_mid2_toy.txt", "2_units_tak22_yuko_tile.txt", "2_units_tako_north_tile.txt", "2_units_ud_dry_tile.txt", "3_ABE_5X5a_ike_big_kusachi.txt", "3_ABE_5X5a_ike_mid_kusachi.txt", "3_ABE_blk_uzu1_mid2_tsuchi.txt", "3_ABE_b_f_g_conc.txt", "3_ABE_cent_4x4_mid1_metal.txt", "3_ABE_dpool_nor_ud_tile.txt", "3_ABE_d_pypen_dani_conc.txt", "3_ABE_hit3_ike1_blk1.txt", "3_ABE_mid1_blk1_nor3_tsuchi.txt", "3_ABE_mid2_hit34_hit43_metal.txt", "3_ABE_mid2_hit3_hit5_metal.txt", "3_ABE_mid2_hit446_hit344.txt", "3_ABE_mid2_norhiba_blkhiba_tsuchi.txt", "3_ABE_sak1_sak2_hit1_tsuchi.txt", "3_MAT_ari_h224_h443_tower_metal.txt", "3_MAT_ari_h446_h443_tower_metal.txt", "3_MAT_a_h_m_renga.txt", "3_MAT_cent_mid1_mid2_tsuchi.txt", "3_MAT_cnt2_nor3_uzu1_tsuchi.txt", "3_MAT_d_g_m_renga.txt", "3_MAT_d_i_m_conc.txt", "3_MAT_f_k_o_conc.txt", "3_MAT_hit2_blk1_nor3_tsuchi.txt", "3_MAT_hit2_blk1_nor4_tsuchi.txt", "3_MAT_hit2_hit3_blk1_snow.txt", "3_MAT_hit34_sak2_uzu1_snow.txt", "3_MAT_hit34_sak2_uzu1_tsuchi.txt", "3_MAT_hit47_hit66_hit67_toy.txt", "3_MAT_ike2_hit1_hit3_tsuchi.txt", "3_MAT_ike3_mid2_sak1_snow.txt", "3_MAT_mid1_mid2_uzu1_snow.txt", "3_MAT_nor4_hit2_blk1_snow.txt", "3_MAT_nor4_ike1_ike2_tsuchi.txt", "3_units_ari_hit446_447metal.txt", "3_units_a_d_north_tile.txt", "3_units_a_l_yuko_tile.txt", "3_units_cent_cent2_north_tsuchi.txt", "3_units_cent_h235_tower_metal.txt", "3_units_cent_mid2_north_tsuchi.txt", "3_units_d_f_ujikou_tile.txt", "3_units_f_g_l_conc.txt", "3_units_f_g_m_conc.txt", "3_units_f_k_pypes_conc.txt", "3_units_f_l_o_conc.txt", "3_units_f_m_bomb_conc.txt", "3_units_h335_h344_tekiF_metal.txt", "3_units_h_k_pypes_conc.txt", "3_units_mid1_hit1_ike2_tsuchi.txt", "3_units_mid2_hit6_hit7_metal.txt", "3_units_north_ike2_hitode_tsuchi.txt", "3_units_north_mid1_mid2_tsuchi.txt", "3_units_north_ud_pool_tile.txt", "3_units_pool_nor_ujikou_tile.txt", "3_units_small2_small_mid_toy.txt", "3_units_small_mid_large_toy.txt", "4_ABE_a_b_c_dani_conc.txt", "4_ABE_a_b_e_m_conc.txt", "4_ABE_d_pypeo_pypen_dani_conc.txt", "4_ABE_hit6x6_hit4x7_mid8_sml5_toy.txt", "4_ABE_ike1_ike2_blk1_cnt_tsuchi.txt", "4_ABE_mid1_h443_h447_h335_metal.txt", "4_MAT_c_d_k_n_conc.txt", "4_MAT_hit4_nor4_ike2_blk1_tsuchi.txt", "4_MAT_mid1_mid2_ike1_ike3_tsuchi.txt", "4_MAT_mid1_mid2_sak2_uzu1_snow.txt", "4_MAT_mid2_nor4_ike1_sak2_tsuchi.txt", "4_MAT_nor3_mid1_hit3_sak1_tsuchi.txt", "4_MAT_nor3_nor4_ike2_blk1_tsuchi.txt", "4_MAT_nor4_hit4_ike2_blk1_tsuchi.txt", "4_MAT_sak2_cen1_blk1_nor4_tsuchi.txt", "4_NARI_4x4eg_hitm_manp_conc.txt", "4_NARI_all_hitode.txt", "4_NARI_danh_norjk_pypn_conc.txt", "4_units_a_b_c_d_conc.txt", "4_units_a_d_e_h_conc.txt", "4_units_a_d_f_l_tile.txt", "4_units_a_g_l_m_conc.txt", "4_units_b_f_g_h_conc.txt", "4_units_cent_north_mid1_mid2_tsuchi.txt", "4_units_c_e_j_l_conc.txt", "4_units_c_j_k_l_conc.txt", "4_units_c_l_n_o_conc.txt", "4_units_d_j_n_o_conc.txt", "4_units_f_g_h_l_conc.txt", "4_units_f_g_i_spiral_conc.txt", "4_units_mid1_blk1_sak2_uzu1_tsuchi.txt", "4_units_mid1_cent_hit3_hit4_metal.txt", "4_units_mid1_mid2_hit1_sak1_tsuchi.txt", "4_units_mid2_north_hit3_hit5_metal.txt", "4_units_nobo_hit224_235_344_metal.txt", "4_units_north_ud_pool_dry_tile.txt", "4_units_sak1_ike2_blk1_nor4_tsuchi.txt", "5_ABE_a_b_c_f_dani_conc.txt", "5_ABE_a_d_g_h_j_conc.txt", "5_ABE_nor3_hit1_sak1_blk1_mid2_tsuchi.txt", "5_NARI_nor1_nor2_nor3_hit1_hit2_tsuchi.txt", "5_NARI_sak1_sak2_nor1_uzu_hit1_tsuchi.txt", "5_units_hit2_hit3_hit4_nor2_nor3_tsuchi.txt", "5_units_mid1_ari1_hit5_hit3_cent_metal.txt", "5_units_mid2_cent_hit4_hit5_nor2_metal.txt", "5_units_pype_conc.txt", "6_ABE_a_d_g_h_j_o_conc.txt", "7_ABE_b_c_f_g_i_l_pypn_conc.txt", "all_MAT_4x4_conc.txt", "all_NARI-ike-north_tsuchi.txt", "all_units.txt", "all_units_conc.txt", "all_units_hitode_toy.txt", "all_units_kusachi.txt", "all_units_metal.txt", "all_units_renga.txt", "all_units_snow.txt", "all_units_tile.txt", "all_units_toy.txt", "all_units_tsuchi.txt", "all_units_water-ike4.txt", "all_units_water_tsuchi.txt", "E3_units_metal.txt", "E3_units_tsuchi.txt", "units.txt", "units_tekitest.txt", "units_test.txt", "units_test_conc.txt", "units_test_metal.txt", "units_test_snow.txt", "units_test_tsuchi.txt", "units_test_tsuchi_conc.txt", "vs_10_test_tile.txt", "vs_1_tsuchi.txt", "vs_2_snow.txt", "vs_3_toy.txt", "vs_4_metal.txt", "vs_5_conc.txt", "vs_6_nobo_metal.txt", "vs_7_kusachi.txt", "vs_8_spiral_conc.txt", "vs_9_tsuchi.txt"})
        Me.cmb_unit.Location = New System.Drawing.Point(28, 55)
        Me.cmb_unit.Name = "cmb_unit"
        Me.cmb_unit.Size = New System.Drawing.Size(245, 21)
        Me.cmb_unit.TabIndex = 30
        '
        'num_deadends
        '
        Me.num_deadends.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.num_deadends.Location = New System.Drawing.Point(448, 128)
        Me.num_deadends.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.num_deadends.Name = "num_deadends"
        Me.num_deadends.Size = New System.Drawing.Size(243, 38)
        Me.num_deadends.TabIndex = 42
        Me.num_deadends.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'num_ratio
        '
        Me.num_ratio.DecimalPlaces = 3
        Me.num_ratio.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.num_ratio.Increment = New Decimal(New Integer() {5, 0, 0, 196608})
        Me.num_ratio.Location = New System.Drawing.Point(279, 128)
        Me.num_ratio.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.num_ratio.Name = "num_ratio"
        Me.num_ratio.Size = New System.Drawing.Size(163, 38)
        Me.num_ratio.TabIndex = 29
        '
        'num_roomcount
        '
        Me.num_roomcount.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.num_roomcount.Location = New System.Drawing.Point(28, 128)
        Me.num_roomcount.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.num_roomcount.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.num_roomcount.Name = "num_roomcount"
        Me.num_roomcount.Size = New System.Drawing.Size(245, 38)
        Me.num_roomcount.TabIndex = 28
        Me.num_roomcount.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chk_solidplane
        '
        Me.chk_solidplane.AutoSize = True
        Me.chk_solidplane.BackColor = System.Drawing.Color.Transparent
        Me.chk_solidplane.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_solidplane.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_solidplane.ForeColor = System.Drawing.Color.White
        Me.chk_solidplane.Location = New System.Drawing.Point(28, 422)
        Me.chk_solidplane.Name = "chk_solidplane"
        Me.chk_solidplane.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chk_solidplane.Size = New System.Drawing.Size(153, 35)
        Me.chk_solidplane.TabIndex = 43
        Me.chk_solidplane.Text = "Solid Plane"
        Me.chk_solidplane.UseCompatibleTextRendering = True
        Me.chk_solidplane.UseVisualStyleBackColor = False
        '
        'chk_geyser
        '
        Me.chk_geyser.AutoSize = True
        Me.chk_geyser.BackColor = System.Drawing.Color.Transparent
        Me.chk_geyser.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_geyser.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_geyser.ForeColor = System.Drawing.Color.White
        Me.chk_geyser.Location = New System.Drawing.Point(28, 463)
        Me.chk_geyser.Name = "chk_geyser"
        Me.chk_geyser.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chk_geyser.Size = New System.Drawing.Size(107, 35)
        Me.chk_geyser.TabIndex = 27
        Me.chk_geyser.Text = "Geyser"
        Me.chk_geyser.UseCompatibleTextRendering = True
        Me.chk_geyser.UseVisualStyleBackColor = False
        '
        'num_wraithtimer
        '
        Me.num_wraithtimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.num_wraithtimer.Location = New System.Drawing.Point(28, 369)
        Me.num_wraithtimer.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.num_wraithtimer.Name = "num_wraithtimer"
        Me.num_wraithtimer.Size = New System.Drawing.Size(245, 38)
        Me.num_wraithtimer.TabIndex = 45
        '
        'lbldis15
        '
        Me.lbldis15.AutoSize = True
        Me.lbldis15.BackColor = System.Drawing.Color.Transparent
        Me.lbldis15.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldis15.ForeColor = System.Drawing.Color.White
        Me.lbldis15.Location = New System.Drawing.Point(26, 338)
        Me.lbldis15.Name = "lbldis15"
        Me.lbldis15.Size = New System.Drawing.Size(210, 34)
        Me.lbldis15.TabIndex = 46
        Me.lbldis15.Text = "Waterwraith Timer"
        Me.lbldis15.UseCompatibleTextRendering = True
        '
        'lbldis16
        '
        Me.lbldis16.AutoSize = True
        Me.lbldis16.BackColor = System.Drawing.Color.Transparent
        Me.lbldis16.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldis16.ForeColor = System.Drawing.Color.White
        Me.lbldis16.Location = New System.Drawing.Point(274, 382)
        Me.lbldis16.Name = "lbldis16"
        Me.lbldis16.Size = New System.Drawing.Size(93, 25)
        Me.lbldis16.TabIndex = 47
        Me.lbldis16.Text = "seconds"
        '
        'lbldis9
        '
        Me.lbldis9.AutoSize = True
        Me.lbldis9.BackColor = System.Drawing.Color.Transparent
        Me.lbldis9.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldis9.ForeColor = System.Drawing.Color.White
        Me.lbldis9.Location = New System.Drawing.Point(25, 97)
        Me.lbldis9.Name = "lbldis9"
        Me.lbldis9.Size = New System.Drawing.Size(208, 34)
        Me.lbldis9.TabIndex = 34
        Me.lbldis9.Text = "Number of Rooms"
        Me.lbldis9.UseCompatibleTextRendering = True
        '
        'btn_GeyserHelp
        '
        Me.btn_GeyserHelp.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.btn_GeyserHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_GeyserHelp.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_GeyserHelp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.btn_GeyserHelp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumBlue
        Me.btn_GeyserHelp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_GeyserHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_GeyserHelp.ForeColor = System.Drawing.Color.White
        Me.btn_GeyserHelp.Image = My.Resources.Resources.info
        Me.btn_GeyserHelp.Location = New System.Drawing.Point(127, 470)
        Me.btn_GeyserHelp.Name = "btn_GeyserHelp"
        Me.btn_GeyserHelp.Size = New System.Drawing.Size(19, 19)
        Me.btn_GeyserHelp.TabIndex = 55
        Me.btn_GeyserHelp.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(277, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(147, 22)
        Me.Label1.TabIndex = 56
        Me.Label1.Text = "Corridor:Room Ratio"
        Me.Label1.UseCompatibleTextRendering = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(25, 288)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 40)
        Me.Label2.TabIndex = 57
        Me.Label2.Text = "Extras"
        Me.Label2.UseCompatibleTextRendering = True
        '
        'chk_seesaw
        '
        Me.chk_seesaw.AutoSize = True
        Me.chk_seesaw.BackColor = System.Drawing.Color.Transparent
        Me.chk_seesaw.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_seesaw.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_seesaw.ForeColor = System.Drawing.Color.White
        Me.chk_seesaw.Location = New System.Drawing.Point(187, 463)
        Me.chk_seesaw.Name = "chk_seesaw"
        Me.chk_seesaw.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chk_seesaw.Size = New System.Drawing.Size(224, 35)
        Me.chk_seesaw.TabIndex = 58
        Me.chk_seesaw.Text = "Seesaw (Unused)"
        Me.chk_seesaw.UseCompatibleTextRendering = True
        Me.chk_seesaw.UseVisualStyleBackColor = False
        '
        'btn_Done
        '
        Me.btn_Done.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Done.Enabled = False
        Me.btn_Done.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Done.Location = New System.Drawing.Point(569, 422)
        Me.btn_Done.Name = "btn_Done"
        Me.btn_Done.Size = New System.Drawing.Size(137, 76)
        Me.btn_Done.TabIndex = 59
        Me.btn_Done.Text = "Done"
        Me.btn_Done.UseVisualStyleBackColor = True
        '
        'btn_Waterwraith
        '
        Me.btn_Waterwraith.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.btn_Waterwraith.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Waterwraith.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_Waterwraith.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.btn_Waterwraith.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumBlue
        Me.btn_Waterwraith.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Waterwraith.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Waterwraith.ForeColor = System.Drawing.Color.White
        Me.btn_Waterwraith.Image = My.Resources.Resources.info
        Me.btn_Waterwraith.Location = New System.Drawing.Point(232, 345)
        Me.btn_Waterwraith.Name = "btn_Waterwraith"
        Me.btn_Waterwraith.Size = New System.Drawing.Size(19, 19)
        Me.btn_Waterwraith.TabIndex = 60
        Me.btn_Waterwraith.UseVisualStyleBackColor = False
        '
        'btn_OpenUnitDesigner
        '
        Me.btn_OpenUnitDesigner.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_OpenUnitDesigner.Enabled = False
        Me.btn_OpenUnitDesigner.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_OpenUnitDesigner.Location = New System.Drawing.Point(28, 183)
        Me.btn_OpenUnitDesigner.Name = "btn_OpenUnitDesigner"
        Me.btn_OpenUnitDesigner.Size = New System.Drawing.Size(245, 44)
        Me.btn_OpenUnitDesigner.TabIndex = 62
        Me.btn_OpenUnitDesigner.Text = "Unit Designer (WIP)"
        Me.btn_OpenUnitDesigner.UseVisualStyleBackColor = True
        '
        'lbl_WhySeperate
        '
        Me.lbl_WhySeperate.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lbl_WhySeperate.AutoSize = True
        Me.lbl_WhySeperate.BackColor = System.Drawing.Color.Transparent
        Me.lbl_WhySeperate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_WhySeperate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_WhySeperate.ForeColor = System.Drawing.Color.White
        Me.lbl_WhySeperate.Location = New System.Drawing.Point(84, 35)
        Me.lbl_WhySeperate.Name = "lbl_WhySeperate"
        Me.lbl_WhySeperate.Size = New System.Drawing.Size(115, 17)
        Me.lbl_WhySeperate.TabIndex = 88
        Me.lbl_WhySeperate.Text = "What do these mean?"
        Me.lbl_WhySeperate.UseCompatibleTextRendering = True
        '
        'btn_RatioHelp
        '
        Me.btn_RatioHelp.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.btn_RatioHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_RatioHelp.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_RatioHelp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.btn_RatioHelp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumBlue
        Me.btn_RatioHelp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_RatioHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_RatioHelp.ForeColor = System.Drawing.Color.White
        Me.btn_RatioHelp.Image = My.Resources.Resources.info
        Me.btn_RatioHelp.Location = New System.Drawing.Point(421, 106)
        Me.btn_RatioHelp.Name = "btn_RatioHelp"
        Me.btn_RatioHelp.Size = New System.Drawing.Size(19, 19)
        Me.btn_RatioHelp.TabIndex = 89
        Me.btn_RatioHelp.UseVisualStyleBackColor = False
        '
        'btn_musicHelp
        '
        Me.btn_musicHelp.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btn_musicHelp.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.btn_musicHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_musicHelp.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_musicHelp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.btn_musicHelp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumBlue
        Me.btn_musicHelp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_musicHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_musicHelp.ForeColor = System.Drawing.Color.White
        Me.btn_musicHelp.Image = My.Resources.Resources.info
        Me.btn_musicHelp.Location = New System.Drawing.Point(327, 180)
        Me.btn_musicHelp.Name = "btn_musicHelp"
        Me.btn_musicHelp.Size = New System.Drawing.Size(19, 19)
        Me.btn_musicHelp.TabIndex = 95
        Me.btn_musicHelp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_musicHelp.UseVisualStyleBackColor = False
        '
        'cmb_music
        '
        Me.cmb_music.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.cmb_music.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmb_music.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmb_music.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_music.FormattingEnabled = True
        Me.cmb_music.Items.AddRange(New Object() {"Bulblax Kingdom", "Concrete 1.0", "Concrete 1.1", "Concrete 2.0", "Concrete 2.1", "Electricity 1.0", "Electricity 1.1", "Fire", "Giant Breadbug", "Hole of Heroes", "Metal 1.0", "Metal 1.1", "Metal 1.2", "Metal 1.3", "Metal 1.4", "Metal 2.0", "Metal 2.1", "Metal 2.2", "Metal 2.3", "Metal 2.4", "Metal 3.0", "Metal 3.1", "Metal 3.2", "Metal 3.3", "Metal 3.4", "Rest", "Snagret Hole", "Snow 1.0", "Snow 2.0", "Snow 3.0", "Soil 1.0", "Soil 1.1", "Soil 1.2", "Soil 1.3", "Soil 1.4", "Soil 2.0", "Soil 2.1", "Soil 2.2", "Soil 2.3", "Soil 2.4", "Soil 3.0", "Soil 3.1", "Soil 3.2", "Soil 3.3", "Soil 3.4", "Tile 1.0", "Tile 2.0", "Toybox 1.0", "Toybox 2.0", "Toybox 2.1", "Yard 1.0", "Yard 1.1"})
        Me.cmb_music.Location = New System.Drawing.Point(280, 200)
        Me.cmb_music.Name = "cmb_music"
        Me.cmb_music.Size = New System.Drawing.Size(162, 21)
        Me.cmb_music.Sorted = True
        Me.cmb_music.TabIndex = 94
        '
        'lbldis17
        '
        Me.lbldis17.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lbldis17.AutoSize = True
        Me.lbldis17.BackColor = System.Drawing.Color.Transparent
        Me.lbldis17.Font = New System.Drawing.Font("Leipziger Messe", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldis17.ForeColor = System.Drawing.Color.White
        Me.lbldis17.Location = New System.Drawing.Point(279, 183)
        Me.lbldis17.Name = "lbldis17"
        Me.lbldis17.Size = New System.Drawing.Size(42, 22)
        Me.lbldis17.TabIndex = 93
        Me.lbldis17.Text = "Music"
        Me.lbldis17.UseCompatibleTextRendering = True
        '
        'opt_musicnone
        '
        Me.opt_musicnone.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.opt_musicnone.AutoSize = True
        Me.opt_musicnone.BackColor = System.Drawing.Color.Transparent
        Me.opt_musicnone.Cursor = System.Windows.Forms.Cursors.Hand
        Me.opt_musicnone.Font = New System.Drawing.Font("Leipziger Messe", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt_musicnone.ForeColor = System.Drawing.Color.White
        Me.opt_musicnone.Location = New System.Drawing.Point(345, 258)
        Me.opt_musicnone.Name = "opt_musicnone"
        Me.opt_musicnone.Size = New System.Drawing.Size(101, 20)
        Me.opt_musicnone.TabIndex = 92
        Me.opt_musicnone.Text = "None until Boss"
        Me.opt_musicnone.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.opt_musicnone.UseCompatibleTextRendering = True
        Me.opt_musicnone.UseVisualStyleBackColor = False
        '
        'opt_musicrest
        '
        Me.opt_musicrest.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.opt_musicrest.AutoSize = True
        Me.opt_musicrest.BackColor = System.Drawing.Color.Transparent
        Me.opt_musicrest.Cursor = System.Windows.Forms.Cursors.Hand
        Me.opt_musicrest.Font = New System.Drawing.Font("Leipziger Messe", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt_musicrest.ForeColor = System.Drawing.Color.White
        Me.opt_musicrest.Location = New System.Drawing.Point(311, 241)
        Me.opt_musicrest.Name = "opt_musicrest"
        Me.opt_musicrest.Size = New System.Drawing.Size(47, 20)
        Me.opt_musicrest.TabIndex = 91
        Me.opt_musicrest.Text = "Rest"
        Me.opt_musicrest.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.opt_musicrest.UseCompatibleTextRendering = True
        Me.opt_musicrest.UseVisualStyleBackColor = False
        '
        'opt_musicnormal
        '
        Me.opt_musicnormal.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.opt_musicnormal.AutoSize = True
        Me.opt_musicnormal.BackColor = System.Drawing.Color.Transparent
        Me.opt_musicnormal.Checked = True
        Me.opt_musicnormal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.opt_musicnormal.Font = New System.Drawing.Font("Leipziger Messe", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt_musicnormal.ForeColor = System.Drawing.Color.White
        Me.opt_musicnormal.Location = New System.Drawing.Point(279, 224)
        Me.opt_musicnormal.Name = "opt_musicnormal"
        Me.opt_musicnormal.Size = New System.Drawing.Size(59, 20)
        Me.opt_musicnormal.TabIndex = 90
        Me.opt_musicnormal.TabStop = True
        Me.opt_musicnormal.Text = "Normal"
        Me.opt_musicnormal.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.opt_musicnormal.UseCompatibleTextRendering = True
        Me.opt_musicnormal.UseVisualStyleBackColor = False
        '
        'cmb_lightTranslated
        '
        Me.cmb_lightTranslated.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.cmb_lightTranslated.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_lightTranslated.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_lightTranslated.FormattingEnabled = True
        Me.cmb_lightTranslated.Items.AddRange(New Object() {"Extremely Bright", "Extremely Ominous Spotlight", "Very Ominous Spotlight", "Extremely Dark Surroundings", "Very Bright", "Dull Very Bright", "Dark/Cold Spotlight", "'Jyoou' Lv0 (Bright)", "'Jyoou' Lv1 (Bright)", "'Jyoou' Lv2 (Very Dark Surroundings)", "'Jyoou' Lv3 (Very Dark Surroundings)", "'Jyoou' Lv4/5 (Very Dark Surroundings)", "'Jyoou' Lv6 (A Little Dark Surroundings)", "'Key' Lv0 (Yellow w/ Dark Surroundings)", "'Key' Lv1 (Yellow w/ Darker Surroundings)", "'Key' (Very Very Dark Surroundings)", "Bright Orange-y Lighting", "Very Bright", "Very Bright", "Bright", "Medium - Green Tint", "Darker Surroundings", "Very Dark Surroundings", "Very Very Dark Surroundings", "Very Dark Surroundings", "Pretty Dark Ominous Surroundings", "Dark Surroundings", "Very Dark Surroundings", "Very Dark Surroundings", "Very Dark Surroundings", "Very Very Dark Surroundings", "'Normal Light'", "'Normal' Lv0 (Dark Surroundings)", "'Normal' Lv1 (Very Dark Surroundings)", "'Normal' Lv2 (Very Very Dark Surroundings)", "'Normal' Lv3 (Very Very Dark Surroundings)", "'Normal' Lv4 (Very Very Dark Surroundings)", "Dream Den SubLv14 (Titan Dweevil)", "Empress Bulblax (VERY Very Very Dark Surroundings)", "'Sirohana' Lv0 (Very Dark, Slight Blue Tint)", "'Sirohana' Lv1 (Very Dark, Slight Blue Tint)", "'Sirohana' Lv2 (Very Dark, High Saturation on Spotlight)", "'Sirohana' Lv3 (Very Very Dark, Slight Blue Tint)", "'Sirohana' Lv4 (Very Very Dark, Slight Blue Tint)", "'Sirohana' Lv5 (Pretty Dark, Slight Blue Tint)", "Sniper Light (Very Dark with Dark Blue Tint)", "'Suityu' Lv0 (Very Very Dark with Dark Blue Tint)", "'Suityu' Lv1 (Very Very Dark and Slightly Dull)", "'Suityu' Lv2 (Very Very Dark and Slightly Dull)", "'Suityu' Lv3 (VERY Very Very Dark and Slightly Dull)", "'Suityu' Lv4 (Extremely Dark and Slightly Dull)", "'Toy Light' (Cartoon-y)", "'Toy' Lv0 (Very Dark Surroundings)", "'Toy' Lv1 (Very Very Dark Surroundings)", "'Toy' Lv2 (VERY Very Very Dark Surroundings)", "'Toy' Lv3 (VERY Very Very Dark Surroundings)", "'Toy' Lv4 (VERY Very Very Dark Surroundings)", "Emergence Cave SubLv1", "2P-Battle '10' (Bright, Purple/Pink Tint)", "2P-Battle '2' (Very Dark Surroundings, Orange-y)", "2P-Battle '6' (Bright, Orange-y)", "2P-Battle '7' (Bright/Dull, Cartoon-y)", "2P-Battle '8' (Slightly Dark Surroundings, Slight Green Tint)", "Glutton's Kitchen", "Shower Room SubLv4 (Rest Area)"})
        Me.cmb_lightTranslated.Location = New System.Drawing.Point(279, 55)
        Me.cmb_lightTranslated.Name = "cmb_lightTranslated"
        Me.cmb_lightTranslated.Size = New System.Drawing.Size(308, 21)
        Me.cmb_lightTranslated.TabIndex = 96
        '
        'btn_EnemyCountHelp
        '
        Me.btn_EnemyCountHelp.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btn_EnemyCountHelp.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.btn_EnemyCountHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_EnemyCountHelp.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_EnemyCountHelp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.btn_EnemyCountHelp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumBlue
        Me.btn_EnemyCountHelp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_EnemyCountHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_EnemyCountHelp.ForeColor = System.Drawing.Color.White
        Me.btn_EnemyCountHelp.Image = My.Resources.Resources.info
        Me.btn_EnemyCountHelp.Location = New System.Drawing.Point(505, 202)
        Me.btn_EnemyCountHelp.Name = "btn_EnemyCountHelp"
        Me.btn_EnemyCountHelp.Size = New System.Drawing.Size(19, 19)
        Me.btn_EnemyCountHelp.TabIndex = 98
        Me.btn_EnemyCountHelp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_EnemyCountHelp.UseVisualStyleBackColor = False
        '
        'num_enemycountTotal
        '
        Me.num_enemycountTotal.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.num_enemycountTotal.Enabled = False
        Me.num_enemycountTotal.Location = New System.Drawing.Point(448, 201)
        Me.num_enemycountTotal.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.num_enemycountTotal.Name = "num_enemycountTotal"
        Me.num_enemycountTotal.Size = New System.Drawing.Size(51, 20)
        Me.num_enemycountTotal.TabIndex = 97
        '
        'chk_customEnemyCount
        '
        Me.chk_customEnemyCount.AutoSize = True
        Me.chk_customEnemyCount.BackColor = System.Drawing.Color.Transparent
        Me.chk_customEnemyCount.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_customEnemyCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_customEnemyCount.ForeColor = System.Drawing.Color.White
        Me.chk_customEnemyCount.Location = New System.Drawing.Point(448, 180)
        Me.chk_customEnemyCount.Name = "chk_customEnemyCount"
        Me.chk_customEnemyCount.Size = New System.Drawing.Size(162, 19)
        Me.chk_customEnemyCount.TabIndex = 99
        Me.chk_customEnemyCount.Text = "Custom Enemy Count"
        Me.chk_customEnemyCount.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.chk_customEnemyCount.UseVisualStyleBackColor = False
        '
        'SublevelProperties
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.P2CC_BG_blurred2
        Me.ClientSize = New System.Drawing.Size(718, 510)
        Me.ControlBox = False
        Me.Controls.Add(Me.btn_EnemyCountHelp)
        Me.Controls.Add(Me.num_enemycountTotal)
        Me.Controls.Add(Me.chk_customEnemyCount)
        Me.Controls.Add(Me.cmb_lightTranslated)
        Me.Controls.Add(Me.btn_musicHelp)
        Me.Controls.Add(Me.cmb_music)
        Me.Controls.Add(Me.lbldis17)
        Me.Controls.Add(Me.opt_musicnone)
        Me.Controls.Add(Me.opt_musicrest)
        Me.Controls.Add(Me.opt_musicnormal)
        Me.Controls.Add(Me.btn_RatioHelp)
        Me.Controls.Add(Me.lbl_WhySeperate)
        Me.Controls.Add(Me.btn_OpenUnitDesigner)
        Me.Controls.Add(Me.btn_Waterwraith)
        Me.Controls.Add(Me.btn_Done)
        Me.Controls.Add(Me.chk_seesaw)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btn_GeyserHelp)
        Me.Controls.Add(Me.cmb_unit)
        Me.Controls.Add(Me.lbldis16)
        Me.Controls.Add(Me.lbldis11)
        Me.Controls.Add(Me.num_wraithtimer)
        Me.Controls.Add(Me.chk_geyser)
        Me.Controls.Add(Me.chk_solidplane)
        Me.Controls.Add(Me.cmb_skybox)
        Me.Controls.Add(Me.num_roomcount)
        Me.Controls.Add(Me.num_ratio)
        Me.Controls.Add(Me.cmb_light)
        Me.Controls.Add(Me.num_deadends)
        Me.Controls.Add(Me.chk_cloggedhole)
        Me.Controls.Add(Me.lbldis12)
        Me.Controls.Add(Me.lbldis13)
        Me.Controls.Add(Me.lbldis9)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbldis14)
        Me.Controls.Add(Me.lbldis15)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "SublevelProperties"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "P2CC - Sublevel Properties"
        CType(Me.num_deadends, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_ratio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_roomcount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_wraithtimer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_enemycountTotal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbldis14 As System.Windows.Forms.Label
    Friend WithEvents lbldis11 As System.Windows.Forms.Label
    Friend WithEvents lbldis12 As System.Windows.Forms.Label
    Friend WithEvents cmb_skybox As System.Windows.Forms.ComboBox
    Friend WithEvents lbldis13 As System.Windows.Forms.Label
    Friend WithEvents cmb_light As System.Windows.Forms.ComboBox
    Friend WithEvents chk_cloggedhole As System.Windows.Forms.CheckBox
    Friend WithEvents cmb_unit As System.Windows.Forms.ComboBox
    Friend WithEvents num_deadends As System.Windows.Forms.NumericUpDown
    Friend WithEvents num_ratio As System.Windows.Forms.NumericUpDown
    Friend WithEvents num_roomcount As System.Windows.Forms.NumericUpDown
    Friend WithEvents chk_solidplane As System.Windows.Forms.CheckBox
    Friend WithEvents chk_geyser As System.Windows.Forms.CheckBox
    Friend WithEvents num_wraithtimer As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbldis15 As System.Windows.Forms.Label
    Friend WithEvents lbldis16 As System.Windows.Forms.Label
    Friend WithEvents lbldis9 As System.Windows.Forms.Label
    Friend WithEvents btn_GeyserHelp As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chk_seesaw As System.Windows.Forms.CheckBox
    Friend WithEvents btn_Done As System.Windows.Forms.Button
    Friend WithEvents btn_Waterwraith As System.Windows.Forms.Button
    Friend WithEvents btn_OpenUnitDesigner As System.Windows.Forms.Button
    Friend WithEvents lbl_WhySeperate As System.Windows.Forms.Label
    Friend WithEvents btn_RatioHelp As System.Windows.Forms.Button
    Friend WithEvents btn_musicHelp As System.Windows.Forms.Button
    Friend WithEvents cmb_music As System.Windows.Forms.ComboBox
    Friend WithEvents lbldis17 As System.Windows.Forms.Label
    Friend WithEvents opt_musicnone As System.Windows.Forms.RadioButton
    Friend WithEvents opt_musicrest As System.Windows.Forms.RadioButton
    Friend WithEvents opt_musicnormal As System.Windows.Forms.RadioButton
    Friend WithEvents cmb_lightTranslated As System.Windows.Forms.ComboBox
    Friend WithEvents btn_EnemyCountHelp As System.Windows.Forms.Button
    Friend WithEvents num_enemycountTotal As System.Windows.Forms.NumericUpDown
    Friend WithEvents chk_customEnemyCount As System.Windows.Forms.CheckBox
End Class
End Namespace
