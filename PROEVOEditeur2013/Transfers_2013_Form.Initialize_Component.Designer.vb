Partial Class Transfers_2013_Form
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolStrip_Main_Team = New System.Windows.Forms.ToolStrip()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripComboSelec = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButtonSearchExact = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonSearchStartWith = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonSearchContains = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripTextRecherche = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButtonCaseSensitive = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabelNumberPlayers = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ContextMenuStripListview1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EditPlayerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemovePlayerFromThisTeamToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ErasePlayerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EraseAllPlayersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveCommentarywholeTeamToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeShirtSettingsAllPlayersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SavePlayersOrderAsRostersHereToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BaggyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TuckedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UntuckedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemovePlayerFromThisTeamToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripComboBox_Nb_Players_Fill = New System.Windows.Forms.ToolStripComboBox()
        Me.ContextMenuStripListview2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.ListPlayer = New System.Windows.Forms.ListView()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.ComboBox_Filter_1 = New System.Windows.Forms.ComboBox()
        Me.ComboLST1 = New System.Windows.Forms.ComboBox()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.Nationalities = New System.Windows.Forms.ColumnHeader()
        Me.Positions = New System.Windows.Forms.ColumnHeader()
        Me.Names = New System.Windows.Forms.ColumnHeader()
        Me.Numbers = New System.Windows.Forms.ColumnHeader()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupBox38 = New System.Windows.Forms.GroupBox()
        Me.RBtnEchange = New System.Windows.Forms.RadioButton()
        Me.RBtnRemplace = New System.Windows.Forms.RadioButton()
        Me.RBtnAjout = New System.Windows.Forms.RadioButton()
        Me.CheckBoxSM = New System.Windows.Forms.CheckBox()
        Me.CheckBoxAS = New System.Windows.Forms.CheckBox()
        Me.CheckEdit_Lock_Lists = New DevExpress.XtraEditors.CheckEdit()
        Me.DropDownButton_Update_Team_1 = New DevExpress.XtraEditors.DropDownButton()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.ComboBox_Show_OF2_ListTeam2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Filter_2 = New System.Windows.Forms.ComboBox()
        Me.ComboLST2 = New System.Windows.Forms.ComboBox()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TextBox_Nb_Player_1 = New System.Windows.Forms.TextBox()
        Me.TextBox173 = New System.Windows.Forms.TextBox()
        Me.TextBox98 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox_Nb_Player_2 = New System.Windows.Forms.TextBox()
        Me.TextBox174 = New System.Windows.Forms.TextBox()
        Me.TextBox165 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox105 = New System.Windows.Forms.TextBox()
        Me.TextBox75 = New System.Windows.Forms.TextBox()
        Me.TextBox172 = New System.Windows.Forms.TextBox()
        Me.TextBox104 = New System.Windows.Forms.TextBox()
        Me.TextBox76 = New System.Windows.Forms.TextBox()
        Me.TextBox171 = New System.Windows.Forms.TextBox()
        Me.TextBox103 = New System.Windows.Forms.TextBox()
        Me.TextBox91 = New System.Windows.Forms.TextBox()
        Me.TextBox170 = New System.Windows.Forms.TextBox()
        Me.TextBox102 = New System.Windows.Forms.TextBox()
        Me.TextBox92 = New System.Windows.Forms.TextBox()
        Me.TextBox169 = New System.Windows.Forms.TextBox()
        Me.TextBox101 = New System.Windows.Forms.TextBox()
        Me.TextBox94 = New System.Windows.Forms.TextBox()
        Me.TextBox168 = New System.Windows.Forms.TextBox()
        Me.TextBox99 = New System.Windows.Forms.TextBox()
        Me.TextBox95 = New System.Windows.Forms.TextBox()
        Me.TextBox166 = New System.Windows.Forms.TextBox()
        Me.TextBox134 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox163 = New System.Windows.Forms.TextBox()
        Me.TextBox133 = New System.Windows.Forms.TextBox()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.TextBox162 = New System.Windows.Forms.TextBox()
        Me.TextBox132 = New System.Windows.Forms.TextBox()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.TextBox161 = New System.Windows.Forms.TextBox()
        Me.TextBox131 = New System.Windows.Forms.TextBox()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.TextBox160 = New System.Windows.Forms.TextBox()
        Me.TextBox130 = New System.Windows.Forms.TextBox()
        Me.TextBox66 = New System.Windows.Forms.TextBox()
        Me.TextBox159 = New System.Windows.Forms.TextBox()
        Me.TextBox129 = New System.Windows.Forms.TextBox()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.TextBox158 = New System.Windows.Forms.TextBox()
        Me.TextBox128 = New System.Windows.Forms.TextBox()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.TextBox157 = New System.Windows.Forms.TextBox()
        Me.TextBox127 = New System.Windows.Forms.TextBox()
        Me.TextBox63 = New System.Windows.Forms.TextBox()
        Me.TextBox156 = New System.Windows.Forms.TextBox()
        Me.TextBox126 = New System.Windows.Forms.TextBox()
        Me.TextBox74 = New System.Windows.Forms.TextBox()
        Me.TextBox155 = New System.Windows.Forms.TextBox()
        Me.TextBox125 = New System.Windows.Forms.TextBox()
        Me.TextBox73 = New System.Windows.Forms.TextBox()
        Me.TextBox154 = New System.Windows.Forms.TextBox()
        Me.TextBox124 = New System.Windows.Forms.TextBox()
        Me.TextBox72 = New System.Windows.Forms.TextBox()
        Me.TextBox153 = New System.Windows.Forms.TextBox()
        Me.TextBox123 = New System.Windows.Forms.TextBox()
        Me.TextBox71 = New System.Windows.Forms.TextBox()
        Me.TextBox152 = New System.Windows.Forms.TextBox()
        Me.TextBox122 = New System.Windows.Forms.TextBox()
        Me.TextBox70 = New System.Windows.Forms.TextBox()
        Me.TextBox151 = New System.Windows.Forms.TextBox()
        Me.TextBox121 = New System.Windows.Forms.TextBox()
        Me.TextBox69 = New System.Windows.Forms.TextBox()
        Me.TextBox150 = New System.Windows.Forms.TextBox()
        Me.TextBox120 = New System.Windows.Forms.TextBox()
        Me.TextBox68 = New System.Windows.Forms.TextBox()
        Me.TextBox149 = New System.Windows.Forms.TextBox()
        Me.TextBox119 = New System.Windows.Forms.TextBox()
        Me.TextBox67 = New System.Windows.Forms.TextBox()
        Me.TextBox148 = New System.Windows.Forms.TextBox()
        Me.TextBox118 = New System.Windows.Forms.TextBox()
        Me.TextBox90 = New System.Windows.Forms.TextBox()
        Me.TextBox147 = New System.Windows.Forms.TextBox()
        Me.TextBox117 = New System.Windows.Forms.TextBox()
        Me.TextBox89 = New System.Windows.Forms.TextBox()
        Me.TextBox146 = New System.Windows.Forms.TextBox()
        Me.TextBox116 = New System.Windows.Forms.TextBox()
        Me.TextBox88 = New System.Windows.Forms.TextBox()
        Me.TextBox145 = New System.Windows.Forms.TextBox()
        Me.TextBox115 = New System.Windows.Forms.TextBox()
        Me.TextBox87 = New System.Windows.Forms.TextBox()
        Me.TextBox144 = New System.Windows.Forms.TextBox()
        Me.TextBox114 = New System.Windows.Forms.TextBox()
        Me.TextBox86 = New System.Windows.Forms.TextBox()
        Me.TextBox143 = New System.Windows.Forms.TextBox()
        Me.TextBox113 = New System.Windows.Forms.TextBox()
        Me.TextBox85 = New System.Windows.Forms.TextBox()
        Me.TextBox142 = New System.Windows.Forms.TextBox()
        Me.TextBox112 = New System.Windows.Forms.TextBox()
        Me.TextBox84 = New System.Windows.Forms.TextBox()
        Me.TextBox141 = New System.Windows.Forms.TextBox()
        Me.TextBox111 = New System.Windows.Forms.TextBox()
        Me.TextBox83 = New System.Windows.Forms.TextBox()
        Me.TextBox140 = New System.Windows.Forms.TextBox()
        Me.TextBox110 = New System.Windows.Forms.TextBox()
        Me.TextBox82 = New System.Windows.Forms.TextBox()
        Me.TextBox139 = New System.Windows.Forms.TextBox()
        Me.TextBox109 = New System.Windows.Forms.TextBox()
        Me.TextBox81 = New System.Windows.Forms.TextBox()
        Me.TextBox138 = New System.Windows.Forms.TextBox()
        Me.TextBox108 = New System.Windows.Forms.TextBox()
        Me.TextBox80 = New System.Windows.Forms.TextBox()
        Me.TextBox137 = New System.Windows.Forms.TextBox()
        Me.TextBox107 = New System.Windows.Forms.TextBox()
        Me.TextBox78 = New System.Windows.Forms.TextBox()
        Me.TextBox136 = New System.Windows.Forms.TextBox()
        Me.TextBox106 = New System.Windows.Forms.TextBox()
        Me.TextBox79 = New System.Windows.Forms.TextBox()
        Me.TextBox135 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label_Path_OF2013 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox_Version_OF2013 = New System.Windows.Forms.TextBox()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.ComboBox_Filter_OF1_2013 = New System.Windows.Forms.ComboBox()
        Me.ListBox_Teams_OF1_2013 = New System.Windows.Forms.ListBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.ComboBox1_OF2013 = New System.Windows.Forms.ComboBox()
        Me.ComboSelec_OF2013 = New System.Windows.Forms.ComboBox()
        Me.TextBox_Search_Player_OF2013 = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ListPlayers_OF2013 = New System.Windows.Forms.ListView()
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader()
        Me.LabelNumberPlayers_OF2013 = New System.Windows.Forms.Label()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RadioButton_Sel_Team_OF2013 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Multi_Teams_OF2013 = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NUD_First_Index_OF1_2013 = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NUD_Last_Index_OF1_2013 = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NUD_First_Index_OF2_2013 = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RadioButton_Import_Mode_OF2013 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Replace_Mode_OF2013 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Update_Mode_OF2013 = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_Import_ID_Team_OF2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Import_Rosters_OF2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Import_Players_Numbers_OF2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Import_Formation_OF2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Import_Team_Name_OF2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Import_Short_Team_Name_OF2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Import_Kits_OF2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Import_Fans_Colors_OF2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Import_Chants_OF2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Import_Stadium_OF2013 = New System.Windows.Forms.CheckBox()
        Me.Button_Import_Teams_Datas_OF2013 = New System.Windows.Forms.Button()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_Check_National_OF2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Imported_Player_Exist_OF1_OF2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Face_Built_OF2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Add_1_Year_OF2013 = New System.Windows.Forms.CheckBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_Existing_Players_Names_2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Existing_Players_Nationality_2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Existing_Players_Age_2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Existing_Players_Height_2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Existing_Players_Weight_2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Existing_Players_Position_2013 = New System.Windows.Forms.CheckBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_Import_Player_Name_OF2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Import_Basic_OF2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Import_Positions_OF2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Import_Abilities_OF2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Import_Player_Index_OF2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Import_Appearance_OF2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Import_Physique_OF2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Import_Accessories_OF2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Import_Motions_OF2013 = New System.Windows.Forms.CheckBox()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.TextBox_Player_Index_OF2013 = New System.Windows.Forms.TextBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.TextBox_Player_ID_OF2013 = New System.Windows.Forms.TextBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.TextBox_Player_Name_OF2013 = New System.Windows.Forms.TextBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.TextBox_Player_ShirtName_OF2013 = New System.Windows.Forms.TextBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.TextBox_Player_Spacing_OF2013 = New System.Windows.Forms.TextBox()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.TextBox_Player_Age_OF2013 = New System.Windows.Forms.TextBox()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.TextBox_Player_Nationality_OF2013 = New System.Windows.Forms.TextBox()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.TextBox_Player_Height_OF2013 = New System.Windows.Forms.TextBox()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.TextBox_Player_Weight_OF2013 = New System.Windows.Forms.TextBox()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.TextBox_Player_StrongerFoot_OF2013 = New System.Windows.Forms.TextBox()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.TextBox_Player_FavouredSide_OF2013 = New System.Windows.Forms.TextBox()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.TextBox_Player_Club_OF2013 = New System.Windows.Forms.TextBox()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.TextBox_Player_Club_NB_OF2013 = New System.Windows.Forms.TextBox()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.TextBox_Player_NationalTeam_OF2013 = New System.Windows.Forms.TextBox()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.TextBox_Player_NationalTeam_NB_OF2013 = New System.Windows.Forms.TextBox()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.TextBox_Player_ClassicTeam_OF2013 = New System.Windows.Forms.TextBox()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.TextBox_Player_ClassicTeam_NB_OF2013 = New System.Windows.Forms.TextBox()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.TextBox_Player_OtherTeam_OF2013 = New System.Windows.Forms.TextBox()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.TextBox_Player_OtherTeam_NB_OF2013 = New System.Windows.Forms.TextBox()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.TextBox_Player_RegisteredPosition_OF2013 = New System.Windows.Forms.TextBox()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.CheckBox_Player_GK_OF2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Player_SW_OF2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Player_CB_OF2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Player_LB_OF2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Player_RB_OF2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Player_DMF_OF2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Player_CMF_OF2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Player_LMF_OF2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Player_RMF_OF2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Player_AMF_OF2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Player_LWF_OF2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Player_RWF_OF2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Player_SS_OF2013 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Player_CF_OF2013 = New System.Windows.Forms.CheckBox()
        Me.PictureBox_Registered_Position = New System.Windows.Forms.PictureBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label_Face_Mode_OF2013 = New System.Windows.Forms.Label()
        Me.Label_Face_Slot_OF2013 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridView_Table_Players_OF2013 = New System.Windows.Forms.DataGridView()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ImageListSub_Tab = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList_Nationalities = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList_Nationalites_2012 = New System.Windows.Forms.ImageList(Me.components)
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ToolStrip_Main_Team.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ContextMenuStripListview1.SuspendLayout()
        Me.ContextMenuStripListview2.SuspendLayout()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.GroupControl7.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupControl4.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupControl5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.NUD_First_Index_OF1_2013, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Last_Index_OF1_2013, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_First_Index_OF2_2013, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupControl6.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupControl2.SuspendLayout()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PictureBox_Registered_Position, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        Me.GroupControl3.SuspendLayout()
        CType(Me.DataGridView_Table_Players_OF2013, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip_Main_Team
        '
        Me.ToolStrip_Main_Team.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripComboBox1, Me.ToolStripComboSelec, Me.ToolStripLabel1, Me.ToolStripButtonSearchExact, Me.ToolStripButtonSearchStartWith, Me.ToolStripButtonSearchContains, Me.ToolStripTextRecherche, Me.ToolStripButtonCaseSensitive, Me.ToolStripDropDownButton1})
        Me.ToolStrip_Main_Team.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip_Main_Team.Size = New System.Drawing.Size(1280, 25)
        Me.ToolStrip_Main_Team.Name = "ToolStrip_Main_Team"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"All players (index)", "All players (name)", "By nationality", "By team", "By position", "Without club", "Without club and national team", "By ability", "By special ability", "Duplicates (names)", "Duplicates (abilities)", "Search", "Special faces"})
        Me.ToolStripComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(200, 25)
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboSelec.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboSelec.Size = New System.Drawing.Size(200, 25)
        Me.ToolStripComboSelec.Enabled = False
        Me.ToolStripComboSelec.Name = "ToolStripComboSelec"
        Me.ToolStripLabel1.Text = "Search :"
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripButtonSearchExact.CheckOnClick = True
        Me.ToolStripButtonSearchExact.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonSearchExact.Text = "Exact"
        Me.ToolStripButtonSearchExact.Name = "ToolStripButtonSearchExact"
        Me.ToolStripButtonSearchStartWith.CheckOnClick = True
        Me.ToolStripButtonSearchStartWith.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonSearchStartWith.Text = "Start with"
        Me.ToolStripButtonSearchStartWith.Name = "ToolStripButtonSearchStartWith"
        Me.ToolStripButtonSearchContains.CheckOnClick = True
        Me.ToolStripButtonSearchContains.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonSearchContains.Text = "Contains"
        Me.ToolStripButtonSearchContains.Name = "ToolStripButtonSearchContains"
        Me.ToolStripTextRecherche.Size = New System.Drawing.Size(150, 25)
        Me.ToolStripTextRecherche.TextBox.MinimumSize = New System.Drawing.Size(150, 0)
        Me.ToolStripTextRecherche.Name = "ToolStripTextRecherche"
        Me.ToolStripButtonCaseSensitive.CheckOnClick = True
        Me.ToolStripButtonCaseSensitive.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonCaseSensitive.Text = "Case sensitive"
        Me.ToolStripButtonCaseSensitive.Name = "ToolStripButtonCaseSensitive"
        Me.ToolStripDropDownButton1.Text = "Tools"
        Me.ToolStripDropDownButton1.Visible = False
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabelNumberPlayers})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 898)
        Me.StatusStrip1.Size = New System.Drawing.Size(1280, 22)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.ToolStripStatusLabelNumberPlayers.Text = "0 players found"
        Me.ToolStripStatusLabelNumberPlayers.Name = "ToolStripStatusLabelNumberPlayers"
        '
        'ContextMenuStripListview1
        '
        Me.ContextMenuStripListview1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditPlayerToolStripMenuItem, Me.ToolStripSeparator1, Me.RemovePlayerFromThisTeamToolStripMenuItem, Me.ErasePlayerToolStripMenuItem, Me.EraseAllPlayersToolStripMenuItem, Me.RemoveCommentarywholeTeamToolStripMenuItem, Me.ToolStripSeparator27, Me.ChangeShirtSettingsAllPlayersToolStripMenuItem, Me.ToolStripMenuItem3, Me.ToolStripSeparator28, Me.SavePlayersOrderAsRostersHereToolStripMenuItem})
        Me.ContextMenuStripListview1.Name = "ContextMenuStripListview1"
        Me.EditPlayerToolStripMenuItem.Text = "Edit player"
        Me.EditPlayerToolStripMenuItem.Name = "EditPlayerToolStripMenuItem"
        Me.RemovePlayerFromThisTeamToolStripMenuItem.Text = "Remove player from this team"
        Me.RemovePlayerFromThisTeamToolStripMenuItem.Name = "RemovePlayerFromThisTeamToolStripMenuItem"
        Me.ErasePlayerToolStripMenuItem.Text = "Erase player"
        Me.ErasePlayerToolStripMenuItem.Name = "ErasePlayerToolStripMenuItem"
        Me.EraseAllPlayersToolStripMenuItem.Text = "Erase all players"
        Me.EraseAllPlayersToolStripMenuItem.Name = "EraseAllPlayersToolStripMenuItem"
        Me.RemoveCommentarywholeTeamToolStripMenuItem.Text = "Remove commentary (whole team)"
        Me.RemoveCommentarywholeTeamToolStripMenuItem.Name = "RemoveCommentarywholeTeamToolStripMenuItem"
        '
        'ChangeShirtSettingsAllPlayersToolStripMenuItem
        '
        Me.ChangeShirtSettingsAllPlayersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BaggyToolStripMenuItem, Me.TightToolStripMenuItem, Me.ToolStripSeparator2, Me.TuckedToolStripMenuItem, Me.UntuckedToolStripMenuItem})
        Me.ChangeShirtSettingsAllPlayersToolStripMenuItem.Text = "Change shirt settings (all players)"
        Me.ChangeShirtSettingsAllPlayersToolStripMenuItem.Name = "ChangeShirtSettingsAllPlayersToolStripMenuItem"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripComboBox_Nb_Players_Fill})
        Me.ToolStripMenuItem3.Text = "Fill with free players"
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.SavePlayersOrderAsRostersHereToolStripMenuItem.Text = "Save players order as rosters here"
        Me.SavePlayersOrderAsRostersHereToolStripMenuItem.Name = "SavePlayersOrderAsRostersHereToolStripMenuItem"
        Me.BaggyToolStripMenuItem.Text = "Baggy"
        Me.BaggyToolStripMenuItem.Name = "BaggyToolStripMenuItem"
        Me.TightToolStripMenuItem.Text = "Tight"
        Me.TightToolStripMenuItem.Name = "TightToolStripMenuItem"
        Me.TuckedToolStripMenuItem.Text = "Tucked"
        Me.TuckedToolStripMenuItem.Name = "TuckedToolStripMenuItem"
        Me.UntuckedToolStripMenuItem.Text = "Untucked"
        Me.UntuckedToolStripMenuItem.Name = "UntuckedToolStripMenuItem"
        Me.RemovePlayerFromThisTeamToolStripMenuItem1.Text = "Remove player from this team"
        Me.RemovePlayerFromThisTeamToolStripMenuItem1.Name = "RemovePlayerFromThisTeamToolStripMenuItem1"
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'ToolStripComboBox_Nb_Players_Fill
        '
        Me.ToolStripComboBox_Nb_Players_Fill.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32"})
        Me.ToolStripComboBox_Nb_Players_Fill.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox_Nb_Players_Fill.Name = "ToolStripComboBox_Nb_Players_Fill"
        '
        'ContextMenuStripListview2
        '
        Me.ContextMenuStripListview2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RemovePlayerFromThisTeamToolStripMenuItem1})
        Me.ContextMenuStripListview2.Name = "ContextMenuStripListview2"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Controls.Add(Me.XtraTabPage1)
        Me.XtraTabControl1.Controls.Add(Me.XtraTabPage2)
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 25)
        Me.XtraTabControl1.Size = New System.Drawing.Size(1280, 873)
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Name = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.ListPlayer)
        Me.XtraTabPage1.Controls.Add(Me.Label177)
        Me.XtraTabPage1.Controls.Add(Me.ComboBox_Filter_1)
        Me.XtraTabPage1.Controls.Add(Me.ComboLST1)
        Me.XtraTabPage1.Controls.Add(Me.ListView1)
        Me.XtraTabPage1.Controls.Add(Me.Label190)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl7)
        Me.XtraTabPage1.Controls.Add(Me.Label178)
        Me.XtraTabPage1.Controls.Add(Me.ComboBox_Show_OF2_ListTeam2)
        Me.XtraTabPage1.Controls.Add(Me.ComboBox_Filter_2)
        Me.XtraTabPage1.Controls.Add(Me.ComboLST2)
        Me.XtraTabPage1.Controls.Add(Me.ListView2)
        Me.XtraTabPage1.Controls.Add(Me.Label197)
        Me.XtraTabPage1.Controls.Add(Me.TabControl1)
        Me.XtraTabPage1.Text = "Transfers"
        Me.XtraTabPage1.AutoScroll = True
        Me.XtraTabPage1.Name = "XtraTabPage1"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.Panel1)
        Me.XtraTabPage2.Text = "Import from OF2"
        Me.XtraTabPage2.AutoScroll = True
        Me.XtraTabPage2.Name = "XtraTabPage2"
        '
        'ListPlayer
        '
        Me.ListPlayer.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7})
        Me.ListPlayer.Location = New System.Drawing.Point(3, 3)
        Me.ListPlayer.Size = New System.Drawing.Size(245, 820)
        Me.ListPlayer.View = System.Windows.Forms.View.Details
        Me.ListPlayer.FullRowSelect = True
        Me.ListPlayer.HideSelection = False
        Me.ListPlayer.MultiSelect = False
        Me.ListPlayer.SmallImageList = Me.ImageList_Nationalities
        Me.ListPlayer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListPlayer.Name = "ListPlayer"
        Me.ColumnHeader5.Text = "Nat."
        Me.ColumnHeader5.Width = 40
        Me.ColumnHeader6.Text = "Pos"
        Me.ColumnHeader6.Width = 45
        Me.ColumnHeader7.Text = "Name"
        Me.ColumnHeader7.Width = 135
        Me.Label177.Location = New System.Drawing.Point(253, 3)
        Me.Label177.Size = New System.Drawing.Size(330, 20)
        Me.Label177.Text = "Team 1"
        Me.Label177.Name = "Label177"
        '
        'ComboBox_Filter_1
        '
        Me.ComboBox_Filter_1.Items.AddRange(New Object() {"All Teams", "Europe", "Africa", "North America", "South America", "Asia / Oceania", "Classic Teams", "English Premier League", "French Ligue 1", "Italian Serie A", "Dutch Eredivisie", "Portugues Liga Zon Sagres", "Spanish Liga BBVA", "Others Europe Clubs", "Others German", "Brasilian League", "PES League", "WE League", "Master League", "Training Teams", "Copa Libertadores", "System Teams", "Extra Teams"})
        Me.ComboBox_Filter_1.Location = New System.Drawing.Point(253, 26)
        Me.ComboBox_Filter_1.Size = New System.Drawing.Size(330, 21)
        Me.ComboBox_Filter_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Filter_1.Name = "ComboBox_Filter_1"
        Me.ComboLST1.Location = New System.Drawing.Point(253, 52)
        Me.ComboLST1.Size = New System.Drawing.Size(330, 21)
        Me.ComboLST1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboLST1.Name = "ComboLST1"
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Nationalities, Me.Positions, Me.Names, Me.Numbers})
        Me.ListView1.Location = New System.Drawing.Point(253, 78)
        Me.ListView1.Size = New System.Drawing.Size(330, 380)
        Me.ListView1.View = System.Windows.Forms.View.Details
        Me.ListView1.FullRowSelect = True
        Me.ListView1.HideSelection = False
        Me.ListView1.MultiSelect = False
        Me.ListView1.SmallImageList = Me.ImageList_Nationalities
        Me.ListView1.ContextMenuStrip = Me.ContextMenuStripListview1
        Me.ListView1.AllowDrop = True
        Me.ListView1.Name = "ListView1"
        Me.Nationalities.Text = "Nat."
        Me.Nationalities.Width = 40
        Me.Positions.Text = "Pos"
        Me.Positions.Width = 45
        Me.Names.Text = "Name"
        Me.Names.Width = 190
        Me.Numbers.Text = "N°"
        Me.Numbers.Width = 35
        Me.Label190.Location = New System.Drawing.Point(253, 462)
        Me.Label190.Size = New System.Drawing.Size(330, 18)
        Me.Label190.Text = "0 players"
        Me.Label190.Name = "Label190"
        '
        'GroupControl7
        '
        Me.GroupControl7.Controls.Add(Me.GroupBox38)
        Me.GroupControl7.Controls.Add(Me.CheckBoxSM)
        Me.GroupControl7.Controls.Add(Me.CheckBoxAS)
        Me.GroupControl7.Controls.Add(Me.CheckEdit_Lock_Lists)
        Me.GroupControl7.Controls.Add(Me.DropDownButton_Update_Team_1)
        Me.GroupControl7.Controls.Add(Me.TextEdit1)
        Me.GroupControl7.Controls.Add(Me.RadioButton1)
        Me.GroupControl7.Controls.Add(Me.RadioButton2)
        Me.GroupControl7.Location = New System.Drawing.Point(588, 3)
        Me.GroupControl7.Size = New System.Drawing.Size(150, 455)
        Me.GroupControl7.Text = "Transfer options"
        Me.GroupControl7.Name = "GroupControl7"
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.RBtnEchange)
        Me.GroupBox38.Controls.Add(Me.RBtnRemplace)
        Me.GroupBox38.Controls.Add(Me.RBtnAjout)
        Me.GroupBox38.Location = New System.Drawing.Point(6, 24)
        Me.GroupBox38.Size = New System.Drawing.Size(138, 95)
        Me.GroupBox38.Text = "Move mode"
        Me.GroupBox38.Name = "GroupBox38"
        Me.RBtnEchange.Location = New System.Drawing.Point(8, 20)
        Me.RBtnEchange.Size = New System.Drawing.Size(120, 20)
        Me.RBtnEchange.Text = "Exchange"
        Me.RBtnEchange.Checked = True
        Me.RBtnEchange.Name = "RBtnEchange"
        Me.RBtnRemplace.Location = New System.Drawing.Point(8, 44)
        Me.RBtnRemplace.Size = New System.Drawing.Size(120, 20)
        Me.RBtnRemplace.Text = "Replace"
        Me.RBtnRemplace.Name = "RBtnRemplace"
        Me.RBtnAjout.Location = New System.Drawing.Point(8, 68)
        Me.RBtnAjout.Size = New System.Drawing.Size(120, 20)
        Me.RBtnAjout.Text = "Add"
        Me.RBtnAjout.Name = "RBtnAjout"
        Me.CheckBoxSM.Location = New System.Drawing.Point(8, 126)
        Me.CheckBoxSM.Size = New System.Drawing.Size(136, 20)
        Me.CheckBoxSM.Text = "Safe mode"
        Me.CheckBoxSM.Name = "CheckBoxSM"
        Me.CheckBoxAS.Location = New System.Drawing.Point(8, 150)
        Me.CheckBoxAS.Size = New System.Drawing.Size(136, 20)
        Me.CheckBoxAS.Text = "Auto sub"
        Me.CheckBoxAS.Name = "CheckBoxAS"
        Me.CheckEdit_Lock_Lists.Location = New System.Drawing.Point(8, 174)
        Me.CheckEdit_Lock_Lists.Size = New System.Drawing.Size(136, 20)
        Me.CheckEdit_Lock_Lists.Text = "Lock lists"
        Me.CheckEdit_Lock_Lists.Enabled = False
        Me.CheckEdit_Lock_Lists.Name = "CheckEdit_Lock_Lists"
        Me.DropDownButton_Update_Team_1.Location = New System.Drawing.Point(6, 202)
        Me.DropDownButton_Update_Team_1.Size = New System.Drawing.Size(138, 40)
        Me.DropDownButton_Update_Team_1.Text = "Update team 1 from OF2"
        Me.DropDownButton_Update_Team_1.Enabled = False
        Me.DropDownButton_Update_Team_1.Name = "DropDownButton_Update_Team_1"
        Me.TextEdit1.Location = New System.Drawing.Point(6, 250)
        Me.TextEdit1.Size = New System.Drawing.Size(138, 20)
        Me.TextEdit1.Visible = False
        Me.TextEdit1.Name = "TextEdit1"
        Me.RadioButton1.Location = New System.Drawing.Point(6, 274)
        Me.RadioButton1.Size = New System.Drawing.Size(138, 20)
        Me.RadioButton1.Visible = False
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton2.Location = New System.Drawing.Point(6, 298)
        Me.RadioButton2.Size = New System.Drawing.Size(138, 20)
        Me.RadioButton2.Visible = False
        Me.RadioButton2.Name = "RadioButton2"
        Me.Label178.Location = New System.Drawing.Point(743, 3)
        Me.Label178.Size = New System.Drawing.Size(330, 20)
        Me.Label178.Text = "Team 2"
        Me.Label178.Name = "Label178"
        '
        'ComboBox_Show_OF2_ListTeam2
        '
        Me.ComboBox_Show_OF2_ListTeam2.Items.AddRange(New Object() {"[PES 2013] OF"})
        Me.ComboBox_Show_OF2_ListTeam2.Location = New System.Drawing.Point(743, 26)
        Me.ComboBox_Show_OF2_ListTeam2.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox_Show_OF2_ListTeam2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Show_OF2_ListTeam2.Name = "ComboBox_Show_OF2_ListTeam2"
        '
        'ComboBox_Filter_2
        '
        Me.ComboBox_Filter_2.Items.AddRange(New Object() {"All Teams", "Europe", "Africa", "North America", "South America", "Asia / Oceania", "Classic Teams", "English Premier League", "French Ligue 1", "Italian Serie A", "Dutch Eredivisie", "Portugues Liga Zon Sagres", "Spanish Liga BBVA", "Others Europe Clubs", "Others German Clubs", "Brasilian League", "PES League", "WE League", "Master League", "BAL Teams", "Training Teams", "Copa Libertadores (Fake)", "System Teams", "Extra Teams"})
        Me.ComboBox_Filter_2.Location = New System.Drawing.Point(908, 26)
        Me.ComboBox_Filter_2.Size = New System.Drawing.Size(165, 21)
        Me.ComboBox_Filter_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Filter_2.Name = "ComboBox_Filter_2"
        Me.ComboLST2.Location = New System.Drawing.Point(743, 52)
        Me.ComboLST2.Size = New System.Drawing.Size(330, 21)
        Me.ComboLST2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboLST2.Name = "ComboLST2"
        '
        'ListView2
        '
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.ListView2.Location = New System.Drawing.Point(743, 78)
        Me.ListView2.Size = New System.Drawing.Size(330, 380)
        Me.ListView2.View = System.Windows.Forms.View.Details
        Me.ListView2.FullRowSelect = True
        Me.ListView2.HideSelection = False
        Me.ListView2.MultiSelect = False
        Me.ListView2.SmallImageList = Me.ImageList_Nationalities
        Me.ListView2.ContextMenuStrip = Me.ContextMenuStripListview2
        Me.ListView2.AllowDrop = True
        Me.ListView2.Name = "ListView2"
        Me.ColumnHeader1.Text = "Nat."
        Me.ColumnHeader1.Width = 40
        Me.ColumnHeader2.Text = "Pos"
        Me.ColumnHeader2.Width = 45
        Me.ColumnHeader3.Text = "Name"
        Me.ColumnHeader3.Width = 190
        Me.ColumnHeader4.Text = "N°"
        Me.ColumnHeader4.Width = 35
        Me.Label197.Location = New System.Drawing.Point(743, 462)
        Me.Label197.Size = New System.Drawing.Size(330, 18)
        Me.Label197.Text = "0 players"
        Me.Label197.Name = "Label197"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(253, 485)
        Me.TabControl1.Size = New System.Drawing.Size(820, 338)
        Me.TabControl1.Name = "TabControl1"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.TextBox_Nb_Player_1)
        Me.TabPage5.Controls.Add(Me.TextBox173)
        Me.TabPage5.Controls.Add(Me.TextBox98)
        Me.TabPage5.Controls.Add(Me.TextBox12)
        Me.TabPage5.Controls.Add(Me.TextBox_Nb_Player_2)
        Me.TabPage5.Controls.Add(Me.TextBox174)
        Me.TabPage5.Controls.Add(Me.TextBox165)
        Me.TabPage5.Controls.Add(Me.TextBox13)
        Me.TabPage5.Controls.Add(Me.TextBox105)
        Me.TabPage5.Controls.Add(Me.TextBox75)
        Me.TabPage5.Controls.Add(Me.TextBox172)
        Me.TabPage5.Controls.Add(Me.TextBox104)
        Me.TabPage5.Controls.Add(Me.TextBox76)
        Me.TabPage5.Controls.Add(Me.TextBox171)
        Me.TabPage5.Controls.Add(Me.TextBox103)
        Me.TabPage5.Controls.Add(Me.TextBox91)
        Me.TabPage5.Controls.Add(Me.TextBox170)
        Me.TabPage5.Controls.Add(Me.TextBox102)
        Me.TabPage5.Controls.Add(Me.TextBox92)
        Me.TabPage5.Controls.Add(Me.TextBox169)
        Me.TabPage5.Controls.Add(Me.TextBox101)
        Me.TabPage5.Controls.Add(Me.TextBox94)
        Me.TabPage5.Controls.Add(Me.TextBox168)
        Me.TabPage5.Controls.Add(Me.TextBox99)
        Me.TabPage5.Controls.Add(Me.TextBox95)
        Me.TabPage5.Controls.Add(Me.TextBox166)
        Me.TabPage5.Controls.Add(Me.TextBox134)
        Me.TabPage5.Controls.Add(Me.TextBox28)
        Me.TabPage5.Controls.Add(Me.TextBox163)
        Me.TabPage5.Controls.Add(Me.TextBox133)
        Me.TabPage5.Controls.Add(Me.TextBox59)
        Me.TabPage5.Controls.Add(Me.TextBox162)
        Me.TabPage5.Controls.Add(Me.TextBox132)
        Me.TabPage5.Controls.Add(Me.TextBox62)
        Me.TabPage5.Controls.Add(Me.TextBox161)
        Me.TabPage5.Controls.Add(Me.TextBox131)
        Me.TabPage5.Controls.Add(Me.TextBox61)
        Me.TabPage5.Controls.Add(Me.TextBox160)
        Me.TabPage5.Controls.Add(Me.TextBox130)
        Me.TabPage5.Controls.Add(Me.TextBox66)
        Me.TabPage5.Controls.Add(Me.TextBox159)
        Me.TabPage5.Controls.Add(Me.TextBox129)
        Me.TabPage5.Controls.Add(Me.TextBox65)
        Me.TabPage5.Controls.Add(Me.TextBox158)
        Me.TabPage5.Controls.Add(Me.TextBox128)
        Me.TabPage5.Controls.Add(Me.TextBox64)
        Me.TabPage5.Controls.Add(Me.TextBox157)
        Me.TabPage5.Controls.Add(Me.TextBox127)
        Me.TabPage5.Controls.Add(Me.TextBox63)
        Me.TabPage5.Controls.Add(Me.TextBox156)
        Me.TabPage5.Controls.Add(Me.TextBox126)
        Me.TabPage5.Controls.Add(Me.TextBox74)
        Me.TabPage5.Controls.Add(Me.TextBox155)
        Me.TabPage5.Controls.Add(Me.TextBox125)
        Me.TabPage5.Controls.Add(Me.TextBox73)
        Me.TabPage5.Controls.Add(Me.TextBox154)
        Me.TabPage5.Controls.Add(Me.TextBox124)
        Me.TabPage5.Controls.Add(Me.TextBox72)
        Me.TabPage5.Controls.Add(Me.TextBox153)
        Me.TabPage5.Controls.Add(Me.TextBox123)
        Me.TabPage5.Controls.Add(Me.TextBox71)
        Me.TabPage5.Controls.Add(Me.TextBox152)
        Me.TabPage5.Controls.Add(Me.TextBox122)
        Me.TabPage5.Controls.Add(Me.TextBox70)
        Me.TabPage5.Controls.Add(Me.TextBox151)
        Me.TabPage5.Controls.Add(Me.TextBox121)
        Me.TabPage5.Controls.Add(Me.TextBox69)
        Me.TabPage5.Controls.Add(Me.TextBox150)
        Me.TabPage5.Controls.Add(Me.TextBox120)
        Me.TabPage5.Controls.Add(Me.TextBox68)
        Me.TabPage5.Controls.Add(Me.TextBox149)
        Me.TabPage5.Controls.Add(Me.TextBox119)
        Me.TabPage5.Controls.Add(Me.TextBox67)
        Me.TabPage5.Controls.Add(Me.TextBox148)
        Me.TabPage5.Controls.Add(Me.TextBox118)
        Me.TabPage5.Controls.Add(Me.TextBox90)
        Me.TabPage5.Controls.Add(Me.TextBox147)
        Me.TabPage5.Controls.Add(Me.TextBox117)
        Me.TabPage5.Controls.Add(Me.TextBox89)
        Me.TabPage5.Controls.Add(Me.TextBox146)
        Me.TabPage5.Controls.Add(Me.TextBox116)
        Me.TabPage5.Controls.Add(Me.TextBox88)
        Me.TabPage5.Controls.Add(Me.TextBox145)
        Me.TabPage5.Controls.Add(Me.TextBox115)
        Me.TabPage5.Controls.Add(Me.TextBox87)
        Me.TabPage5.Controls.Add(Me.TextBox144)
        Me.TabPage5.Controls.Add(Me.TextBox114)
        Me.TabPage5.Controls.Add(Me.TextBox86)
        Me.TabPage5.Controls.Add(Me.TextBox143)
        Me.TabPage5.Controls.Add(Me.TextBox113)
        Me.TabPage5.Controls.Add(Me.TextBox85)
        Me.TabPage5.Controls.Add(Me.TextBox142)
        Me.TabPage5.Controls.Add(Me.TextBox112)
        Me.TabPage5.Controls.Add(Me.TextBox84)
        Me.TabPage5.Controls.Add(Me.TextBox141)
        Me.TabPage5.Controls.Add(Me.TextBox111)
        Me.TabPage5.Controls.Add(Me.TextBox83)
        Me.TabPage5.Controls.Add(Me.TextBox140)
        Me.TabPage5.Controls.Add(Me.TextBox110)
        Me.TabPage5.Controls.Add(Me.TextBox82)
        Me.TabPage5.Controls.Add(Me.TextBox139)
        Me.TabPage5.Controls.Add(Me.TextBox109)
        Me.TabPage5.Controls.Add(Me.TextBox81)
        Me.TabPage5.Controls.Add(Me.TextBox138)
        Me.TabPage5.Controls.Add(Me.TextBox108)
        Me.TabPage5.Controls.Add(Me.TextBox80)
        Me.TabPage5.Controls.Add(Me.TextBox137)
        Me.TabPage5.Controls.Add(Me.TextBox107)
        Me.TabPage5.Controls.Add(Me.TextBox78)
        Me.TabPage5.Controls.Add(Me.TextBox136)
        Me.TabPage5.Controls.Add(Me.TextBox106)
        Me.TabPage5.Controls.Add(Me.TextBox79)
        Me.TabPage5.Controls.Add(Me.TextBox135)
        Me.TabPage5.Controls.Add(Me.TextBox30)
        Me.TabPage5.Controls.Add(Me.TextBox29)
        Me.TabPage5.Controls.Add(Me.TextBox31)
        Me.TabPage5.Text = "Players"
        Me.TabPage5.Name = "TabPage5"
        Me.TextBox_Nb_Player_1.Location = New System.Drawing.Point(4, 6)
        Me.TextBox_Nb_Player_1.Size = New System.Drawing.Size(35, 20)
        Me.TextBox_Nb_Player_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_Nb_Player_1.Name = "TextBox_Nb_Player_1"
        Me.TextBox173.Location = New System.Drawing.Point(43, 6)
        Me.TextBox173.Size = New System.Drawing.Size(45, 20)
        Me.TextBox173.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox173.ReadOnly = True
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox98.Location = New System.Drawing.Point(92, 6)
        Me.TextBox98.Size = New System.Drawing.Size(70, 20)
        Me.TextBox98.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox98.ReadOnly = True
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox12.Location = New System.Drawing.Point(166, 6)
        Me.TextBox12.Size = New System.Drawing.Size(25, 20)
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox_Nb_Player_2.Location = New System.Drawing.Point(550, 6)
        Me.TextBox_Nb_Player_2.Size = New System.Drawing.Size(35, 20)
        Me.TextBox_Nb_Player_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_Nb_Player_2.Name = "TextBox_Nb_Player_2"
        Me.TextBox174.Location = New System.Drawing.Point(589, 6)
        Me.TextBox174.Size = New System.Drawing.Size(45, 20)
        Me.TextBox174.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox174.ReadOnly = True
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox165.Location = New System.Drawing.Point(638, 6)
        Me.TextBox165.Size = New System.Drawing.Size(70, 20)
        Me.TextBox165.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox165.ReadOnly = True
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox13.Location = New System.Drawing.Point(712, 6)
        Me.TextBox13.Size = New System.Drawing.Size(25, 20)
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox105.Location = New System.Drawing.Point(4, 32)
        Me.TextBox105.Size = New System.Drawing.Size(105, 20)
        Me.TextBox105.ReadOnly = True
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox75.Location = New System.Drawing.Point(112, 32)
        Me.TextBox75.Size = New System.Drawing.Size(95, 20)
        Me.TextBox75.Text = "Player ID"
        Me.TextBox75.ReadOnly = True
        Me.TextBox75.TabStop = False
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox172.Location = New System.Drawing.Point(210, 32)
        Me.TextBox172.Size = New System.Drawing.Size(105, 20)
        Me.TextBox172.ReadOnly = True
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox104.Location = New System.Drawing.Point(4, 54)
        Me.TextBox104.Size = New System.Drawing.Size(105, 20)
        Me.TextBox104.ReadOnly = True
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox76.Location = New System.Drawing.Point(112, 54)
        Me.TextBox76.Size = New System.Drawing.Size(95, 20)
        Me.TextBox76.Text = "Name"
        Me.TextBox76.ReadOnly = True
        Me.TextBox76.TabStop = False
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox171.Location = New System.Drawing.Point(210, 54)
        Me.TextBox171.Size = New System.Drawing.Size(105, 20)
        Me.TextBox171.ReadOnly = True
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox103.Location = New System.Drawing.Point(4, 76)
        Me.TextBox103.Size = New System.Drawing.Size(105, 20)
        Me.TextBox103.ReadOnly = True
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox91.Location = New System.Drawing.Point(112, 76)
        Me.TextBox91.Size = New System.Drawing.Size(95, 20)
        Me.TextBox91.Text = "Age"
        Me.TextBox91.ReadOnly = True
        Me.TextBox91.TabStop = False
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox170.Location = New System.Drawing.Point(210, 76)
        Me.TextBox170.Size = New System.Drawing.Size(105, 20)
        Me.TextBox170.ReadOnly = True
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox102.Location = New System.Drawing.Point(4, 98)
        Me.TextBox102.Size = New System.Drawing.Size(105, 20)
        Me.TextBox102.ReadOnly = True
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox92.Location = New System.Drawing.Point(112, 98)
        Me.TextBox92.Size = New System.Drawing.Size(95, 20)
        Me.TextBox92.Text = "Nationality"
        Me.TextBox92.ReadOnly = True
        Me.TextBox92.TabStop = False
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox169.Location = New System.Drawing.Point(210, 98)
        Me.TextBox169.Size = New System.Drawing.Size(105, 20)
        Me.TextBox169.ReadOnly = True
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox101.Location = New System.Drawing.Point(4, 120)
        Me.TextBox101.Size = New System.Drawing.Size(105, 20)
        Me.TextBox101.ReadOnly = True
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox94.Location = New System.Drawing.Point(112, 120)
        Me.TextBox94.Size = New System.Drawing.Size(95, 20)
        Me.TextBox94.Text = "Foot / Side"
        Me.TextBox94.ReadOnly = True
        Me.TextBox94.TabStop = False
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox168.Location = New System.Drawing.Point(210, 120)
        Me.TextBox168.Size = New System.Drawing.Size(105, 20)
        Me.TextBox168.ReadOnly = True
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox99.Location = New System.Drawing.Point(4, 142)
        Me.TextBox99.Size = New System.Drawing.Size(105, 20)
        Me.TextBox99.ReadOnly = True
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox95.Location = New System.Drawing.Point(112, 142)
        Me.TextBox95.Size = New System.Drawing.Size(95, 20)
        Me.TextBox95.Text = "Height / Weight"
        Me.TextBox95.ReadOnly = True
        Me.TextBox95.TabStop = False
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox166.Location = New System.Drawing.Point(210, 142)
        Me.TextBox166.Size = New System.Drawing.Size(105, 20)
        Me.TextBox166.ReadOnly = True
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox134.Location = New System.Drawing.Point(4, 164)
        Me.TextBox134.Size = New System.Drawing.Size(105, 20)
        Me.TextBox134.ReadOnly = True
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox28.Location = New System.Drawing.Point(112, 164)
        Me.TextBox28.Size = New System.Drawing.Size(95, 20)
        Me.TextBox28.Text = "Attack"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.TabStop = False
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox163.Location = New System.Drawing.Point(210, 164)
        Me.TextBox163.Size = New System.Drawing.Size(105, 20)
        Me.TextBox163.ReadOnly = True
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox133.Location = New System.Drawing.Point(4, 186)
        Me.TextBox133.Size = New System.Drawing.Size(105, 20)
        Me.TextBox133.ReadOnly = True
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox59.Location = New System.Drawing.Point(112, 186)
        Me.TextBox59.Size = New System.Drawing.Size(95, 20)
        Me.TextBox59.Text = "Defence"
        Me.TextBox59.ReadOnly = True
        Me.TextBox59.TabStop = False
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox162.Location = New System.Drawing.Point(210, 186)
        Me.TextBox162.Size = New System.Drawing.Size(105, 20)
        Me.TextBox162.ReadOnly = True
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox132.Location = New System.Drawing.Point(4, 208)
        Me.TextBox132.Size = New System.Drawing.Size(105, 20)
        Me.TextBox132.ReadOnly = True
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox62.Location = New System.Drawing.Point(112, 208)
        Me.TextBox62.Size = New System.Drawing.Size(95, 20)
        Me.TextBox62.Text = "Body Balance"
        Me.TextBox62.ReadOnly = True
        Me.TextBox62.TabStop = False
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox161.Location = New System.Drawing.Point(210, 208)
        Me.TextBox161.Size = New System.Drawing.Size(105, 20)
        Me.TextBox161.ReadOnly = True
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox131.Location = New System.Drawing.Point(4, 230)
        Me.TextBox131.Size = New System.Drawing.Size(105, 20)
        Me.TextBox131.ReadOnly = True
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox61.Location = New System.Drawing.Point(112, 230)
        Me.TextBox61.Size = New System.Drawing.Size(95, 20)
        Me.TextBox61.Text = "Stamina"
        Me.TextBox61.ReadOnly = True
        Me.TextBox61.TabStop = False
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox160.Location = New System.Drawing.Point(210, 230)
        Me.TextBox160.Size = New System.Drawing.Size(105, 20)
        Me.TextBox160.ReadOnly = True
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox130.Location = New System.Drawing.Point(4, 252)
        Me.TextBox130.Size = New System.Drawing.Size(105, 20)
        Me.TextBox130.ReadOnly = True
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox66.Location = New System.Drawing.Point(112, 252)
        Me.TextBox66.Size = New System.Drawing.Size(95, 20)
        Me.TextBox66.Text = "Top Speed"
        Me.TextBox66.ReadOnly = True
        Me.TextBox66.TabStop = False
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox159.Location = New System.Drawing.Point(210, 252)
        Me.TextBox159.Size = New System.Drawing.Size(105, 20)
        Me.TextBox159.ReadOnly = True
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox129.Location = New System.Drawing.Point(4, 274)
        Me.TextBox129.Size = New System.Drawing.Size(105, 20)
        Me.TextBox129.ReadOnly = True
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox65.Location = New System.Drawing.Point(112, 274)
        Me.TextBox65.Size = New System.Drawing.Size(95, 20)
        Me.TextBox65.Text = "DEF Awareness"
        Me.TextBox65.ReadOnly = True
        Me.TextBox65.TabStop = False
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox158.Location = New System.Drawing.Point(210, 274)
        Me.TextBox158.Size = New System.Drawing.Size(105, 20)
        Me.TextBox158.ReadOnly = True
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox128.Location = New System.Drawing.Point(322, 32)
        Me.TextBox128.Size = New System.Drawing.Size(40, 20)
        Me.TextBox128.ReadOnly = True
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox64.Location = New System.Drawing.Point(365, 32)
        Me.TextBox64.Size = New System.Drawing.Size(135, 20)
        Me.TextBox64.Text = "Responsiveness"
        Me.TextBox64.ReadOnly = True
        Me.TextBox64.TabStop = False
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox157.Location = New System.Drawing.Point(503, 32)
        Me.TextBox157.Size = New System.Drawing.Size(40, 20)
        Me.TextBox157.ReadOnly = True
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox127.Location = New System.Drawing.Point(322, 54)
        Me.TextBox127.Size = New System.Drawing.Size(40, 20)
        Me.TextBox127.ReadOnly = True
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox63.Location = New System.Drawing.Point(365, 54)
        Me.TextBox63.Size = New System.Drawing.Size(135, 20)
        Me.TextBox63.Text = "Explosive Power"
        Me.TextBox63.ReadOnly = True
        Me.TextBox63.TabStop = False
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox156.Location = New System.Drawing.Point(503, 54)
        Me.TextBox156.Size = New System.Drawing.Size(40, 20)
        Me.TextBox156.ReadOnly = True
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox126.Location = New System.Drawing.Point(322, 76)
        Me.TextBox126.Size = New System.Drawing.Size(40, 20)
        Me.TextBox126.ReadOnly = True
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox74.Location = New System.Drawing.Point(365, 76)
        Me.TextBox74.Size = New System.Drawing.Size(135, 20)
        Me.TextBox74.Text = "Dribble Accuracy"
        Me.TextBox74.ReadOnly = True
        Me.TextBox74.TabStop = False
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox155.Location = New System.Drawing.Point(503, 76)
        Me.TextBox155.Size = New System.Drawing.Size(40, 20)
        Me.TextBox155.ReadOnly = True
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox125.Location = New System.Drawing.Point(322, 98)
        Me.TextBox125.Size = New System.Drawing.Size(40, 20)
        Me.TextBox125.ReadOnly = True
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox73.Location = New System.Drawing.Point(365, 98)
        Me.TextBox73.Size = New System.Drawing.Size(135, 20)
        Me.TextBox73.Text = "Dribble Speed"
        Me.TextBox73.ReadOnly = True
        Me.TextBox73.TabStop = False
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox154.Location = New System.Drawing.Point(503, 98)
        Me.TextBox154.Size = New System.Drawing.Size(40, 20)
        Me.TextBox154.ReadOnly = True
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox124.Location = New System.Drawing.Point(322, 120)
        Me.TextBox124.Size = New System.Drawing.Size(40, 20)
        Me.TextBox124.ReadOnly = True
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox72.Location = New System.Drawing.Point(365, 120)
        Me.TextBox72.Size = New System.Drawing.Size(135, 20)
        Me.TextBox72.Text = "Short Pass Accuracy"
        Me.TextBox72.ReadOnly = True
        Me.TextBox72.TabStop = False
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox153.Location = New System.Drawing.Point(503, 120)
        Me.TextBox153.Size = New System.Drawing.Size(40, 20)
        Me.TextBox153.ReadOnly = True
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox123.Location = New System.Drawing.Point(322, 142)
        Me.TextBox123.Size = New System.Drawing.Size(40, 20)
        Me.TextBox123.ReadOnly = True
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox71.Location = New System.Drawing.Point(365, 142)
        Me.TextBox71.Size = New System.Drawing.Size(135, 20)
        Me.TextBox71.Text = "Short Pass Speed"
        Me.TextBox71.ReadOnly = True
        Me.TextBox71.TabStop = False
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox152.Location = New System.Drawing.Point(503, 142)
        Me.TextBox152.Size = New System.Drawing.Size(40, 20)
        Me.TextBox152.ReadOnly = True
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox122.Location = New System.Drawing.Point(322, 164)
        Me.TextBox122.Size = New System.Drawing.Size(40, 20)
        Me.TextBox122.ReadOnly = True
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox70.Location = New System.Drawing.Point(365, 164)
        Me.TextBox70.Size = New System.Drawing.Size(135, 20)
        Me.TextBox70.Text = "Long Pass Accuracy"
        Me.TextBox70.ReadOnly = True
        Me.TextBox70.TabStop = False
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox151.Location = New System.Drawing.Point(503, 164)
        Me.TextBox151.Size = New System.Drawing.Size(40, 20)
        Me.TextBox151.ReadOnly = True
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox121.Location = New System.Drawing.Point(322, 186)
        Me.TextBox121.Size = New System.Drawing.Size(40, 20)
        Me.TextBox121.ReadOnly = True
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox69.Location = New System.Drawing.Point(365, 186)
        Me.TextBox69.Size = New System.Drawing.Size(135, 20)
        Me.TextBox69.Text = "Long Pass Speed"
        Me.TextBox69.ReadOnly = True
        Me.TextBox69.TabStop = False
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox150.Location = New System.Drawing.Point(503, 186)
        Me.TextBox150.Size = New System.Drawing.Size(40, 20)
        Me.TextBox150.ReadOnly = True
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox120.Location = New System.Drawing.Point(322, 208)
        Me.TextBox120.Size = New System.Drawing.Size(40, 20)
        Me.TextBox120.ReadOnly = True
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox68.Location = New System.Drawing.Point(365, 208)
        Me.TextBox68.Size = New System.Drawing.Size(135, 20)
        Me.TextBox68.Text = "Shot Accuracy"
        Me.TextBox68.ReadOnly = True
        Me.TextBox68.TabStop = False
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox149.Location = New System.Drawing.Point(503, 208)
        Me.TextBox149.Size = New System.Drawing.Size(40, 20)
        Me.TextBox149.ReadOnly = True
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox119.Location = New System.Drawing.Point(322, 230)
        Me.TextBox119.Size = New System.Drawing.Size(40, 20)
        Me.TextBox119.ReadOnly = True
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox67.Location = New System.Drawing.Point(365, 230)
        Me.TextBox67.Size = New System.Drawing.Size(135, 20)
        Me.TextBox67.Text = "Kicking Power"
        Me.TextBox67.ReadOnly = True
        Me.TextBox67.TabStop = False
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox148.Location = New System.Drawing.Point(503, 230)
        Me.TextBox148.Size = New System.Drawing.Size(40, 20)
        Me.TextBox148.ReadOnly = True
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox118.Location = New System.Drawing.Point(322, 252)
        Me.TextBox118.Size = New System.Drawing.Size(40, 20)
        Me.TextBox118.ReadOnly = True
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox90.Location = New System.Drawing.Point(365, 252)
        Me.TextBox90.Size = New System.Drawing.Size(135, 20)
        Me.TextBox90.Text = "Shot Technique"
        Me.TextBox90.ReadOnly = True
        Me.TextBox90.TabStop = False
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox147.Location = New System.Drawing.Point(503, 252)
        Me.TextBox147.Size = New System.Drawing.Size(40, 20)
        Me.TextBox147.ReadOnly = True
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox117.Location = New System.Drawing.Point(322, 274)
        Me.TextBox117.Size = New System.Drawing.Size(40, 20)
        Me.TextBox117.ReadOnly = True
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox89.Location = New System.Drawing.Point(365, 274)
        Me.TextBox89.Size = New System.Drawing.Size(135, 20)
        Me.TextBox89.Text = "Place Kicking"
        Me.TextBox89.ReadOnly = True
        Me.TextBox89.TabStop = False
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox146.Location = New System.Drawing.Point(503, 274)
        Me.TextBox146.Size = New System.Drawing.Size(40, 20)
        Me.TextBox146.ReadOnly = True
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox116.Location = New System.Drawing.Point(550, 32)
        Me.TextBox116.Size = New System.Drawing.Size(40, 20)
        Me.TextBox116.ReadOnly = True
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox88.Location = New System.Drawing.Point(593, 32)
        Me.TextBox88.Size = New System.Drawing.Size(135, 20)
        Me.TextBox88.Text = "Swerve"
        Me.TextBox88.ReadOnly = True
        Me.TextBox88.TabStop = False
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox145.Location = New System.Drawing.Point(731, 32)
        Me.TextBox145.Size = New System.Drawing.Size(40, 20)
        Me.TextBox145.ReadOnly = True
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox115.Location = New System.Drawing.Point(550, 54)
        Me.TextBox115.Size = New System.Drawing.Size(40, 20)
        Me.TextBox115.ReadOnly = True
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox87.Location = New System.Drawing.Point(593, 54)
        Me.TextBox87.Size = New System.Drawing.Size(135, 20)
        Me.TextBox87.Text = "Header Accuracy"
        Me.TextBox87.ReadOnly = True
        Me.TextBox87.TabStop = False
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox144.Location = New System.Drawing.Point(731, 54)
        Me.TextBox144.Size = New System.Drawing.Size(40, 20)
        Me.TextBox144.ReadOnly = True
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox114.Location = New System.Drawing.Point(550, 76)
        Me.TextBox114.Size = New System.Drawing.Size(40, 20)
        Me.TextBox114.ReadOnly = True
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox86.Location = New System.Drawing.Point(593, 76)
        Me.TextBox86.Size = New System.Drawing.Size(135, 20)
        Me.TextBox86.Text = "Jump"
        Me.TextBox86.ReadOnly = True
        Me.TextBox86.TabStop = False
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox143.Location = New System.Drawing.Point(731, 76)
        Me.TextBox143.Size = New System.Drawing.Size(40, 20)
        Me.TextBox143.ReadOnly = True
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox113.Location = New System.Drawing.Point(550, 98)
        Me.TextBox113.Size = New System.Drawing.Size(40, 20)
        Me.TextBox113.ReadOnly = True
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox85.Location = New System.Drawing.Point(593, 98)
        Me.TextBox85.Size = New System.Drawing.Size(135, 20)
        Me.TextBox85.Text = "Ball Control"
        Me.TextBox85.ReadOnly = True
        Me.TextBox85.TabStop = False
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox142.Location = New System.Drawing.Point(731, 98)
        Me.TextBox142.Size = New System.Drawing.Size(40, 20)
        Me.TextBox142.ReadOnly = True
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox112.Location = New System.Drawing.Point(550, 120)
        Me.TextBox112.Size = New System.Drawing.Size(40, 20)
        Me.TextBox112.ReadOnly = True
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox84.Location = New System.Drawing.Point(593, 120)
        Me.TextBox84.Size = New System.Drawing.Size(135, 20)
        Me.TextBox84.Text = "ATK Awareness"
        Me.TextBox84.ReadOnly = True
        Me.TextBox84.TabStop = False
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox141.Location = New System.Drawing.Point(731, 120)
        Me.TextBox141.Size = New System.Drawing.Size(40, 20)
        Me.TextBox141.ReadOnly = True
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox111.Location = New System.Drawing.Point(550, 142)
        Me.TextBox111.Size = New System.Drawing.Size(40, 20)
        Me.TextBox111.ReadOnly = True
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox83.Location = New System.Drawing.Point(593, 142)
        Me.TextBox83.Size = New System.Drawing.Size(135, 20)
        Me.TextBox83.Text = "Tenacity"
        Me.TextBox83.ReadOnly = True
        Me.TextBox83.TabStop = False
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox140.Location = New System.Drawing.Point(731, 142)
        Me.TextBox140.Size = New System.Drawing.Size(40, 20)
        Me.TextBox140.ReadOnly = True
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox110.Location = New System.Drawing.Point(550, 164)
        Me.TextBox110.Size = New System.Drawing.Size(40, 20)
        Me.TextBox110.ReadOnly = True
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox82.Location = New System.Drawing.Point(593, 164)
        Me.TextBox82.Size = New System.Drawing.Size(135, 20)
        Me.TextBox82.Text = "Goal Keeping Skills"
        Me.TextBox82.ReadOnly = True
        Me.TextBox82.TabStop = False
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox139.Location = New System.Drawing.Point(731, 164)
        Me.TextBox139.Size = New System.Drawing.Size(40, 20)
        Me.TextBox139.ReadOnly = True
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox109.Location = New System.Drawing.Point(550, 186)
        Me.TextBox109.Size = New System.Drawing.Size(40, 20)
        Me.TextBox109.ReadOnly = True
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox81.Location = New System.Drawing.Point(593, 186)
        Me.TextBox81.Size = New System.Drawing.Size(135, 20)
        Me.TextBox81.Text = "Teamwork"
        Me.TextBox81.ReadOnly = True
        Me.TextBox81.TabStop = False
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox138.Location = New System.Drawing.Point(731, 186)
        Me.TextBox138.Size = New System.Drawing.Size(40, 20)
        Me.TextBox138.ReadOnly = True
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox108.Location = New System.Drawing.Point(550, 208)
        Me.TextBox108.Size = New System.Drawing.Size(40, 20)
        Me.TextBox108.ReadOnly = True
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox80.Location = New System.Drawing.Point(593, 208)
        Me.TextBox80.Size = New System.Drawing.Size(135, 20)
        Me.TextBox80.Text = "Form"
        Me.TextBox80.ReadOnly = True
        Me.TextBox80.TabStop = False
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox137.Location = New System.Drawing.Point(731, 208)
        Me.TextBox137.Size = New System.Drawing.Size(40, 20)
        Me.TextBox137.ReadOnly = True
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox107.Location = New System.Drawing.Point(550, 230)
        Me.TextBox107.Size = New System.Drawing.Size(40, 20)
        Me.TextBox107.ReadOnly = True
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox78.Location = New System.Drawing.Point(593, 230)
        Me.TextBox78.Size = New System.Drawing.Size(135, 20)
        Me.TextBox78.Text = "Weak Foot Accuracy"
        Me.TextBox78.ReadOnly = True
        Me.TextBox78.TabStop = False
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox136.Location = New System.Drawing.Point(731, 230)
        Me.TextBox136.Size = New System.Drawing.Size(40, 20)
        Me.TextBox136.ReadOnly = True
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox106.Location = New System.Drawing.Point(550, 252)
        Me.TextBox106.Size = New System.Drawing.Size(40, 20)
        Me.TextBox106.ReadOnly = True
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox79.Location = New System.Drawing.Point(593, 252)
        Me.TextBox79.Size = New System.Drawing.Size(135, 20)
        Me.TextBox79.Text = "Weak Foot Usage"
        Me.TextBox79.ReadOnly = True
        Me.TextBox79.TabStop = False
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox135.Location = New System.Drawing.Point(731, 252)
        Me.TextBox135.Size = New System.Drawing.Size(40, 20)
        Me.TextBox135.ReadOnly = True
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox30.Location = New System.Drawing.Point(550, 274)
        Me.TextBox30.Size = New System.Drawing.Size(40, 20)
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox29.Location = New System.Drawing.Point(593, 274)
        Me.TextBox29.Size = New System.Drawing.Size(135, 20)
        Me.TextBox29.Text = "Injury"
        Me.TextBox29.ReadOnly = True
        Me.TextBox29.TabStop = False
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox31.Location = New System.Drawing.Point(731, 274)
        Me.TextBox31.Size = New System.Drawing.Size(40, 20)
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.Name = "TextBox31"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox9)
        Me.Panel1.Controls.Add(Me.GroupControl4)
        Me.Panel1.Controls.Add(Me.GroupBox15)
        Me.Panel1.Controls.Add(Me.TabControl2)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Size = New System.Drawing.Size(1274, 847)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Enabled = False
        Me.Panel1.Name = "Panel1"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label9)
        Me.GroupBox9.Controls.Add(Me.Label_Path_OF2013)
        Me.GroupBox9.Controls.Add(Me.Label7)
        Me.GroupBox9.Controls.Add(Me.TextBox_Version_OF2013)
        Me.GroupBox9.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox9.Size = New System.Drawing.Size(1260, 50)
        Me.GroupBox9.Text = "Option File 2 (OF2)"
        Me.GroupBox9.Name = "GroupBox9"
        Me.Label9.Location = New System.Drawing.Point(8, 22)
        Me.Label9.Size = New System.Drawing.Size(40, 15)
        Me.Label9.Text = "Path :"
        Me.Label9.AutoSize = True
        Me.Label9.Name = "Label9"
        Me.Label_Path_OF2013.Location = New System.Drawing.Point(52, 22)
        Me.Label_Path_OF2013.Size = New System.Drawing.Size(900, 15)
        Me.Label_Path_OF2013.Text = "-"
        Me.Label_Path_OF2013.Name = "Label_Path_OF2013"
        Me.Label7.Location = New System.Drawing.Point(980, 22)
        Me.Label7.Size = New System.Drawing.Size(55, 15)
        Me.Label7.Text = "Version :"
        Me.Label7.AutoSize = True
        Me.Label7.Name = "Label7"
        Me.TextBox_Version_OF2013.Location = New System.Drawing.Point(1040, 19)
        Me.TextBox_Version_OF2013.Size = New System.Drawing.Size(80, 20)
        Me.TextBox_Version_OF2013.ReadOnly = True
        Me.TextBox_Version_OF2013.Name = "TextBox_Version_OF2013"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.ComboBox_Filter_OF1_2013)
        Me.GroupControl4.Controls.Add(Me.ListBox_Teams_OF1_2013)
        Me.GroupControl4.Location = New System.Drawing.Point(3, 58)
        Me.GroupControl4.Size = New System.Drawing.Size(250, 780)
        Me.GroupControl4.Text = "Teams OF1"
        Me.GroupControl4.Name = "GroupControl4"
        '
        'ComboBox_Filter_OF1_2013
        '
        Me.ComboBox_Filter_OF1_2013.Items.AddRange(New Object() {"All Teams", "Europe", "Africa", "North America", "South America", "Asia / Oceania", "Classic Teams", "English Premier League", "French Ligue 1", "Italian Serie A", "Dutch Eredivisie", "Portugues Liga Zon Sagres", "Spanish Liga BBVA", "Others Europe Clubs", "Others German", "Brasilian League", "PES League", "WE League", "Master League", "Training Teams", "Copa Libertadores", "System Teams", "Extra Teams"})
        Me.ComboBox_Filter_OF1_2013.Location = New System.Drawing.Point(6, 24)
        Me.ComboBox_Filter_OF1_2013.Size = New System.Drawing.Size(238, 21)
        Me.ComboBox_Filter_OF1_2013.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Filter_OF1_2013.Name = "ComboBox_Filter_OF1_2013"
        Me.ListBox_Teams_OF1_2013.Location = New System.Drawing.Point(6, 50)
        Me.ListBox_Teams_OF1_2013.Size = New System.Drawing.Size(238, 720)
        Me.ListBox_Teams_OF1_2013.Name = "ListBox_Teams_OF1_2013"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.ComboBox1_OF2013)
        Me.GroupBox15.Controls.Add(Me.ComboSelec_OF2013)
        Me.GroupBox15.Controls.Add(Me.TextBox_Search_Player_OF2013)
        Me.GroupBox15.Controls.Add(Me.PictureBox1)
        Me.GroupBox15.Controls.Add(Me.ListPlayers_OF2013)
        Me.GroupBox15.Controls.Add(Me.LabelNumberPlayers_OF2013)
        Me.GroupBox15.Location = New System.Drawing.Point(258, 58)
        Me.GroupBox15.Size = New System.Drawing.Size(300, 780)
        Me.GroupBox15.Text = "Players OF2"
        Me.GroupBox15.Name = "GroupBox15"
        '
        'ComboBox1_OF2013
        '
        Me.ComboBox1_OF2013.Items.AddRange(New Object() {"All players (index)", "All players (name)", "By nationality", "By team", "By position", "Without club", "Without club and national team", "By ability", "By special ability"})
        Me.ComboBox1_OF2013.Location = New System.Drawing.Point(6, 20)
        Me.ComboBox1_OF2013.Size = New System.Drawing.Size(288, 21)
        Me.ComboBox1_OF2013.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1_OF2013.Name = "ComboBox1_OF2013"
        Me.ComboSelec_OF2013.Location = New System.Drawing.Point(6, 46)
        Me.ComboSelec_OF2013.Size = New System.Drawing.Size(288, 21)
        Me.ComboSelec_OF2013.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSelec_OF2013.Enabled = False
        Me.ComboSelec_OF2013.Name = "ComboSelec_OF2013"
        Me.TextBox_Search_Player_OF2013.Location = New System.Drawing.Point(6, 72)
        Me.TextBox_Search_Player_OF2013.Size = New System.Drawing.Size(262, 20)
        Me.TextBox_Search_Player_OF2013.Name = "TextBox_Search_Player_OF2013"
        Me.PictureBox1.Location = New System.Drawing.Point(274, 72)
        Me.PictureBox1.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox1.Name = "PictureBox1"
        '
        'ListPlayers_OF2013
        '
        Me.ListPlayers_OF2013.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10})
        Me.ListPlayers_OF2013.Location = New System.Drawing.Point(6, 98)
        Me.ListPlayers_OF2013.Size = New System.Drawing.Size(288, 650)
        Me.ListPlayers_OF2013.View = System.Windows.Forms.View.Details
        Me.ListPlayers_OF2013.FullRowSelect = True
        Me.ListPlayers_OF2013.HideSelection = False
        Me.ListPlayers_OF2013.MultiSelect = False
        Me.ListPlayers_OF2013.SmallImageList = Me.ImageList_Nationalities
        Me.ListPlayers_OF2013.Name = "ListPlayers_OF2013"
        Me.ColumnHeader8.Text = "Nat."
        Me.ColumnHeader8.Width = 40
        Me.ColumnHeader9.Text = "Pos"
        Me.ColumnHeader9.Width = 45
        Me.ColumnHeader10.Text = "Name"
        Me.ColumnHeader10.Width = 180
        Me.LabelNumberPlayers_OF2013.Location = New System.Drawing.Point(6, 754)
        Me.LabelNumberPlayers_OF2013.Size = New System.Drawing.Size(288, 18)
        Me.LabelNumberPlayers_OF2013.Text = "0 players found"
        Me.LabelNumberPlayers_OF2013.Name = "LabelNumberPlayers_OF2013"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage1)
        Me.TabControl2.Controls.Add(Me.TabPage2)
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Location = New System.Drawing.Point(563, 58)
        Me.TabControl2.Size = New System.Drawing.Size(700, 780)
        Me.TabControl2.Name = "TabControl2"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupControl5)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.GroupControl6)
        Me.TabPage1.Text = "Import teams"
        Me.TabPage1.Name = "TabPage1"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupControl2)
        Me.TabPage2.Controls.Add(Me.GroupControl1)
        Me.TabPage2.Controls.Add(Me.GroupBox12)
        Me.TabPage2.Controls.Add(Me.GroupControl3)
        Me.TabPage2.Text = "OF2 player"
        Me.TabPage2.Name = "TabPage2"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Label16)
        Me.TabPage7.Controls.Add(Me.Label17)
        Me.TabPage7.Controls.Add(Me.Label18)
        Me.TabPage7.Controls.Add(Me.Label19)
        Me.TabPage7.Controls.Add(Me.Label20)
        Me.TabPage7.Controls.Add(Me.Label21)
        Me.TabPage7.Controls.Add(Me.Label22)
        Me.TabPage7.Controls.Add(Me.Label23)
        Me.TabPage7.Controls.Add(Me.Label24)
        Me.TabPage7.Controls.Add(Me.Label25)
        Me.TabPage7.Controls.Add(Me.Label26)
        Me.TabPage7.Controls.Add(Me.Label27)
        Me.TabPage7.Controls.Add(Me.Label28)
        Me.TabPage7.Controls.Add(Me.Label29)
        Me.TabPage7.Controls.Add(Me.Label30)
        Me.TabPage7.Controls.Add(Me.Label31)
        Me.TabPage7.Controls.Add(Me.Label32)
        Me.TabPage7.Controls.Add(Me.Label33)
        Me.TabPage7.Controls.Add(Me.Label34)
        Me.TabPage7.Controls.Add(Me.Label35)
        Me.TabPage7.Controls.Add(Me.Label36)
        Me.TabPage7.Controls.Add(Me.Label37)
        Me.TabPage7.Controls.Add(Me.Label38)
        Me.TabPage7.Controls.Add(Me.Label39)
        Me.TabPage7.Controls.Add(Me.Label40)
        Me.TabPage7.Controls.Add(Me.Label41)
        Me.TabPage7.Controls.Add(Me.Label44)
        Me.TabPage7.Controls.Add(Me.Label45)
        Me.TabPage7.Controls.Add(Me.Label46)
        Me.TabPage7.Controls.Add(Me.Label47)
        Me.TabPage7.Controls.Add(Me.Label48)
        Me.TabPage7.Controls.Add(Me.Label49)
        Me.TabPage7.Controls.Add(Me.Label50)
        Me.TabPage7.Controls.Add(Me.Label51)
        Me.TabPage7.Controls.Add(Me.Label52)
        Me.TabPage7.Controls.Add(Me.Label53)
        Me.TabPage7.Controls.Add(Me.Label54)
        Me.TabPage7.Controls.Add(Me.Label55)
        Me.TabPage7.Controls.Add(Me.Label56)
        Me.TabPage7.Controls.Add(Me.Label57)
        Me.TabPage7.Controls.Add(Me.Label58)
        Me.TabPage7.Controls.Add(Me.Label59)
        Me.TabPage7.Controls.Add(Me.Label60)
        Me.TabPage7.Controls.Add(Me.Label61)
        Me.TabPage7.Text = "OF2 player special abilities"
        Me.TabPage7.Name = "TabPage7"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Label1)
        Me.TabPage6.Controls.Add(Me.DataGridView_Table_Players_OF2013)
        Me.TabPage6.Text = "Imported roster"
        Me.TabPage6.Name = "TabPage6"
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.GroupBox3)
        Me.GroupControl5.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl5.Size = New System.Drawing.Size(340, 160)
        Me.GroupControl5.Text = "Teams to import"
        Me.GroupControl5.Name = "GroupControl5"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.RadioButton_Sel_Team_OF2013)
        Me.GroupBox3.Controls.Add(Me.RadioButton_Multi_Teams_OF2013)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.NUD_First_Index_OF1_2013)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.NUD_Last_Index_OF1_2013)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.NUD_First_Index_OF2_2013)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 24)
        Me.GroupBox3.Size = New System.Drawing.Size(328, 130)
        Me.GroupBox3.Name = "GroupBox3"
        Me.Label6.Location = New System.Drawing.Point(8, 14)
        Me.Label6.Size = New System.Drawing.Size(60, 15)
        Me.Label6.Text = "Teams :"
        Me.Label6.AutoSize = True
        Me.Label6.Name = "Label6"
        Me.RadioButton_Sel_Team_OF2013.Location = New System.Drawing.Point(70, 12)
        Me.RadioButton_Sel_Team_OF2013.Size = New System.Drawing.Size(250, 20)
        Me.RadioButton_Sel_Team_OF2013.Text = "Selected team (OF1 list / OF2 list by team)"
        Me.RadioButton_Sel_Team_OF2013.Name = "RadioButton_Sel_Team_OF2013"
        Me.RadioButton_Multi_Teams_OF2013.Location = New System.Drawing.Point(70, 34)
        Me.RadioButton_Multi_Teams_OF2013.Size = New System.Drawing.Size(250, 20)
        Me.RadioButton_Multi_Teams_OF2013.Text = "Several teams (by position)"
        Me.RadioButton_Multi_Teams_OF2013.Name = "RadioButton_Multi_Teams_OF2013"
        Me.Label2.Location = New System.Drawing.Point(8, 64)
        Me.Label2.Size = New System.Drawing.Size(85, 15)
        Me.Label2.Text = "First team OF1"
        Me.Label2.Name = "Label2"
        Me.NUD_First_Index_OF1_2013.Location = New System.Drawing.Point(96, 62)
        Me.NUD_First_Index_OF1_2013.Size = New System.Drawing.Size(60, 20)
        Me.NUD_First_Index_OF1_2013.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_First_Index_OF1_2013.Name = "NUD_First_Index_OF1_2013"
        Me.Label3.Location = New System.Drawing.Point(168, 64)
        Me.Label3.Size = New System.Drawing.Size(85, 15)
        Me.Label3.Text = "Last team OF1"
        Me.Label3.Name = "Label3"
        Me.NUD_Last_Index_OF1_2013.Location = New System.Drawing.Point(256, 62)
        Me.NUD_Last_Index_OF1_2013.Size = New System.Drawing.Size(60, 20)
        Me.NUD_Last_Index_OF1_2013.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_Last_Index_OF1_2013.Name = "NUD_Last_Index_OF1_2013"
        Me.Label4.Location = New System.Drawing.Point(8, 94)
        Me.Label4.Size = New System.Drawing.Size(85, 15)
        Me.Label4.Text = "First team OF2"
        Me.Label4.Name = "Label4"
        Me.NUD_First_Index_OF2_2013.Location = New System.Drawing.Point(96, 92)
        Me.NUD_First_Index_OF2_2013.Size = New System.Drawing.Size(60, 20)
        Me.NUD_First_Index_OF2_2013.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_First_Index_OF2_2013.Name = "NUD_First_Index_OF2_2013"
        Me.Label5.Location = New System.Drawing.Point(168, 94)
        Me.Label5.Size = New System.Drawing.Size(85, 15)
        Me.Label5.Text = "Last team OF2"
        Me.Label5.Name = "Label5"
        Me.NumericUpDown1.Location = New System.Drawing.Point(256, 92)
        Me.NumericUpDown1.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RadioButton_Import_Mode_OF2013)
        Me.GroupBox4.Controls.Add(Me.RadioButton_Replace_Mode_OF2013)
        Me.GroupBox4.Controls.Add(Me.RadioButton_Update_Mode_OF2013)
        Me.GroupBox4.Location = New System.Drawing.Point(3, 168)
        Me.GroupBox4.Size = New System.Drawing.Size(340, 95)
        Me.GroupBox4.Text = "Import mode"
        Me.GroupBox4.Name = "GroupBox4"
        Me.RadioButton_Import_Mode_OF2013.Location = New System.Drawing.Point(8, 20)
        Me.RadioButton_Import_Mode_OF2013.Size = New System.Drawing.Size(320, 20)
        Me.RadioButton_Import_Mode_OF2013.Text = "Import"
        Me.RadioButton_Import_Mode_OF2013.Name = "RadioButton_Import_Mode_OF2013"
        Me.RadioButton_Replace_Mode_OF2013.Location = New System.Drawing.Point(8, 44)
        Me.RadioButton_Replace_Mode_OF2013.Size = New System.Drawing.Size(320, 20)
        Me.RadioButton_Replace_Mode_OF2013.Text = "Replace"
        Me.RadioButton_Replace_Mode_OF2013.Name = "RadioButton_Replace_Mode_OF2013"
        Me.RadioButton_Update_Mode_OF2013.Location = New System.Drawing.Point(8, 68)
        Me.RadioButton_Update_Mode_OF2013.Size = New System.Drawing.Size(320, 20)
        Me.RadioButton_Update_Mode_OF2013.Text = "Update"
        Me.RadioButton_Update_Mode_OF2013.Name = "RadioButton_Update_Mode_OF2013"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.CheckBox_Import_ID_Team_OF2013)
        Me.GroupBox5.Controls.Add(Me.CheckBox_Import_Rosters_OF2013)
        Me.GroupBox5.Controls.Add(Me.CheckBox_Import_Players_Numbers_OF2013)
        Me.GroupBox5.Controls.Add(Me.CheckBox_Import_Formation_OF2013)
        Me.GroupBox5.Controls.Add(Me.CheckBox_Import_Team_Name_OF2013)
        Me.GroupBox5.Controls.Add(Me.CheckBox_Import_Short_Team_Name_OF2013)
        Me.GroupBox5.Controls.Add(Me.CheckBox_Import_Kits_OF2013)
        Me.GroupBox5.Controls.Add(Me.CheckBox_Import_Fans_Colors_OF2013)
        Me.GroupBox5.Controls.Add(Me.CheckBox_Import_Chants_OF2013)
        Me.GroupBox5.Controls.Add(Me.CheckBox_Import_Stadium_OF2013)
        Me.GroupBox5.Controls.Add(Me.Button_Import_Teams_Datas_OF2013)
        Me.GroupBox5.Location = New System.Drawing.Point(348, 3)
        Me.GroupBox5.Size = New System.Drawing.Size(340, 260)
        Me.GroupBox5.Text = "Team data"
        Me.GroupBox5.Name = "GroupBox5"
        Me.CheckBox_Import_ID_Team_OF2013.Location = New System.Drawing.Point(8, 20)
        Me.CheckBox_Import_ID_Team_OF2013.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox_Import_ID_Team_OF2013.Text = "Team ID"
        Me.CheckBox_Import_ID_Team_OF2013.Name = "CheckBox_Import_ID_Team_OF2013"
        Me.CheckBox_Import_Rosters_OF2013.Location = New System.Drawing.Point(173, 20)
        Me.CheckBox_Import_Rosters_OF2013.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox_Import_Rosters_OF2013.Text = "Rosters"
        Me.CheckBox_Import_Rosters_OF2013.Name = "CheckBox_Import_Rosters_OF2013"
        Me.CheckBox_Import_Players_Numbers_OF2013.Location = New System.Drawing.Point(8, 46)
        Me.CheckBox_Import_Players_Numbers_OF2013.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox_Import_Players_Numbers_OF2013.Text = "Players numbers"
        Me.CheckBox_Import_Players_Numbers_OF2013.Name = "CheckBox_Import_Players_Numbers_OF2013"
        Me.CheckBox_Import_Formation_OF2013.Location = New System.Drawing.Point(173, 46)
        Me.CheckBox_Import_Formation_OF2013.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox_Import_Formation_OF2013.Text = "Formation"
        Me.CheckBox_Import_Formation_OF2013.Name = "CheckBox_Import_Formation_OF2013"
        Me.CheckBox_Import_Team_Name_OF2013.Location = New System.Drawing.Point(8, 72)
        Me.CheckBox_Import_Team_Name_OF2013.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox_Import_Team_Name_OF2013.Text = "Team name"
        Me.CheckBox_Import_Team_Name_OF2013.Name = "CheckBox_Import_Team_Name_OF2013"
        Me.CheckBox_Import_Short_Team_Name_OF2013.Location = New System.Drawing.Point(173, 72)
        Me.CheckBox_Import_Short_Team_Name_OF2013.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox_Import_Short_Team_Name_OF2013.Text = "Short team name"
        Me.CheckBox_Import_Short_Team_Name_OF2013.Name = "CheckBox_Import_Short_Team_Name_OF2013"
        Me.CheckBox_Import_Kits_OF2013.Location = New System.Drawing.Point(8, 98)
        Me.CheckBox_Import_Kits_OF2013.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox_Import_Kits_OF2013.Text = "Kits"
        Me.CheckBox_Import_Kits_OF2013.Name = "CheckBox_Import_Kits_OF2013"
        Me.CheckBox_Import_Fans_Colors_OF2013.Location = New System.Drawing.Point(173, 98)
        Me.CheckBox_Import_Fans_Colors_OF2013.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox_Import_Fans_Colors_OF2013.Text = "Fans colors"
        Me.CheckBox_Import_Fans_Colors_OF2013.Name = "CheckBox_Import_Fans_Colors_OF2013"
        Me.CheckBox_Import_Chants_OF2013.Location = New System.Drawing.Point(8, 124)
        Me.CheckBox_Import_Chants_OF2013.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox_Import_Chants_OF2013.Text = "Chants"
        Me.CheckBox_Import_Chants_OF2013.Name = "CheckBox_Import_Chants_OF2013"
        Me.CheckBox_Import_Stadium_OF2013.Location = New System.Drawing.Point(173, 124)
        Me.CheckBox_Import_Stadium_OF2013.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox_Import_Stadium_OF2013.Text = "Stadium"
        Me.CheckBox_Import_Stadium_OF2013.Name = "CheckBox_Import_Stadium_OF2013"
        Me.Button_Import_Teams_Datas_OF2013.Location = New System.Drawing.Point(8, 200)
        Me.Button_Import_Teams_Datas_OF2013.Size = New System.Drawing.Size(322, 50)
        Me.Button_Import_Teams_Datas_OF2013.Text = "Import"
        Me.Button_Import_Teams_Datas_OF2013.Name = "Button_Import_Teams_Datas_OF2013"
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.GroupBox6)
        Me.GroupControl6.Controls.Add(Me.GroupBox7)
        Me.GroupControl6.Controls.Add(Me.GroupBox8)
        Me.GroupControl6.Location = New System.Drawing.Point(3, 268)
        Me.GroupControl6.Size = New System.Drawing.Size(685, 300)
        Me.GroupControl6.Text = "Players"
        Me.GroupControl6.Name = "GroupControl6"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.CheckBox_Check_National_OF2013)
        Me.GroupBox6.Controls.Add(Me.CheckBox_Imported_Player_Exist_OF1_OF2013)
        Me.GroupBox6.Controls.Add(Me.CheckBox_Face_Built_OF2013)
        Me.GroupBox6.Controls.Add(Me.CheckBox_Add_1_Year_OF2013)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 24)
        Me.GroupBox6.Size = New System.Drawing.Size(220, 130)
        Me.GroupBox6.Text = "Options"
        Me.GroupBox6.Name = "GroupBox6"
        Me.CheckBox_Check_National_OF2013.Location = New System.Drawing.Point(8, 20)
        Me.CheckBox_Check_National_OF2013.Size = New System.Drawing.Size(206, 20)
        Me.CheckBox_Check_National_OF2013.Text = "Keep players of other teams"
        Me.CheckBox_Check_National_OF2013.Name = "CheckBox_Check_National_OF2013"
        Me.CheckBox_Imported_Player_Exist_OF1_OF2013.Location = New System.Drawing.Point(8, 46)
        Me.CheckBox_Imported_Player_Exist_OF1_OF2013.Size = New System.Drawing.Size(206, 20)
        Me.CheckBox_Imported_Player_Exist_OF1_OF2013.Text = "Use the OF1 player if he exists"
        Me.CheckBox_Imported_Player_Exist_OF1_OF2013.Name = "CheckBox_Imported_Player_Exist_OF1_OF2013"
        Me.CheckBox_Face_Built_OF2013.Location = New System.Drawing.Point(8, 72)
        Me.CheckBox_Face_Built_OF2013.Size = New System.Drawing.Size(206, 20)
        Me.CheckBox_Face_Built_OF2013.Text = "Special faces become built faces"
        Me.CheckBox_Face_Built_OF2013.Name = "CheckBox_Face_Built_OF2013"
        Me.CheckBox_Add_1_Year_OF2013.Location = New System.Drawing.Point(8, 98)
        Me.CheckBox_Add_1_Year_OF2013.Size = New System.Drawing.Size(206, 20)
        Me.CheckBox_Add_1_Year_OF2013.Text = "Add 1 year to the age"
        Me.CheckBox_Add_1_Year_OF2013.Name = "CheckBox_Add_1_Year_OF2013"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.CheckBox_Existing_Players_Names_2013)
        Me.GroupBox7.Controls.Add(Me.CheckBox_Existing_Players_Nationality_2013)
        Me.GroupBox7.Controls.Add(Me.CheckBox_Existing_Players_Age_2013)
        Me.GroupBox7.Controls.Add(Me.CheckBox_Existing_Players_Height_2013)
        Me.GroupBox7.Controls.Add(Me.CheckBox_Existing_Players_Weight_2013)
        Me.GroupBox7.Controls.Add(Me.CheckBox_Existing_Players_Position_2013)
        Me.GroupBox7.Location = New System.Drawing.Point(232, 24)
        Me.GroupBox7.Size = New System.Drawing.Size(200, 180)
        Me.GroupBox7.Text = "OF1 player exists when same"
        Me.GroupBox7.Enabled = False
        Me.GroupBox7.Name = "GroupBox7"
        Me.CheckBox_Existing_Players_Names_2013.Location = New System.Drawing.Point(8, 20)
        Me.CheckBox_Existing_Players_Names_2013.Size = New System.Drawing.Size(186, 20)
        Me.CheckBox_Existing_Players_Names_2013.Text = "Name"
        Me.CheckBox_Existing_Players_Names_2013.Checked = True
        Me.CheckBox_Existing_Players_Names_2013.Name = "CheckBox_Existing_Players_Names_2013"
        Me.CheckBox_Existing_Players_Nationality_2013.Location = New System.Drawing.Point(8, 46)
        Me.CheckBox_Existing_Players_Nationality_2013.Size = New System.Drawing.Size(186, 20)
        Me.CheckBox_Existing_Players_Nationality_2013.Text = "Nationality"
        Me.CheckBox_Existing_Players_Nationality_2013.Name = "CheckBox_Existing_Players_Nationality_2013"
        Me.CheckBox_Existing_Players_Age_2013.Location = New System.Drawing.Point(8, 72)
        Me.CheckBox_Existing_Players_Age_2013.Size = New System.Drawing.Size(186, 20)
        Me.CheckBox_Existing_Players_Age_2013.Text = "Age"
        Me.CheckBox_Existing_Players_Age_2013.Name = "CheckBox_Existing_Players_Age_2013"
        Me.CheckBox_Existing_Players_Height_2013.Location = New System.Drawing.Point(8, 98)
        Me.CheckBox_Existing_Players_Height_2013.Size = New System.Drawing.Size(186, 20)
        Me.CheckBox_Existing_Players_Height_2013.Text = "Height"
        Me.CheckBox_Existing_Players_Height_2013.Name = "CheckBox_Existing_Players_Height_2013"
        Me.CheckBox_Existing_Players_Weight_2013.Location = New System.Drawing.Point(8, 124)
        Me.CheckBox_Existing_Players_Weight_2013.Size = New System.Drawing.Size(186, 20)
        Me.CheckBox_Existing_Players_Weight_2013.Text = "Weight"
        Me.CheckBox_Existing_Players_Weight_2013.Name = "CheckBox_Existing_Players_Weight_2013"
        Me.CheckBox_Existing_Players_Position_2013.Location = New System.Drawing.Point(8, 150)
        Me.CheckBox_Existing_Players_Position_2013.Size = New System.Drawing.Size(186, 20)
        Me.CheckBox_Existing_Players_Position_2013.Text = "Registered position"
        Me.CheckBox_Existing_Players_Position_2013.Name = "CheckBox_Existing_Players_Position_2013"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.CheckBox_Import_Player_Name_OF2013)
        Me.GroupBox8.Controls.Add(Me.CheckBox_Import_Basic_OF2013)
        Me.GroupBox8.Controls.Add(Me.CheckBox_Import_Positions_OF2013)
        Me.GroupBox8.Controls.Add(Me.CheckBox_Import_Abilities_OF2013)
        Me.GroupBox8.Controls.Add(Me.CheckBox_Import_Player_Index_OF2013)
        Me.GroupBox8.Controls.Add(Me.CheckBox_Import_Appearance_OF2013)
        Me.GroupBox8.Controls.Add(Me.CheckBox_Import_Physique_OF2013)
        Me.GroupBox8.Controls.Add(Me.CheckBox_Import_Accessories_OF2013)
        Me.GroupBox8.Controls.Add(Me.CheckBox_Import_Motions_OF2013)
        Me.GroupBox8.Location = New System.Drawing.Point(438, 24)
        Me.GroupBox8.Size = New System.Drawing.Size(240, 266)
        Me.GroupBox8.Text = "Player data to import"
        Me.GroupBox8.Name = "GroupBox8"
        Me.CheckBox_Import_Player_Name_OF2013.Location = New System.Drawing.Point(8, 20)
        Me.CheckBox_Import_Player_Name_OF2013.Size = New System.Drawing.Size(220, 20)
        Me.CheckBox_Import_Player_Name_OF2013.Text = "Names"
        Me.CheckBox_Import_Player_Name_OF2013.Checked = True
        Me.CheckBox_Import_Player_Name_OF2013.Name = "CheckBox_Import_Player_Name_OF2013"
        Me.CheckBox_Import_Basic_OF2013.Location = New System.Drawing.Point(8, 46)
        Me.CheckBox_Import_Basic_OF2013.Size = New System.Drawing.Size(220, 20)
        Me.CheckBox_Import_Basic_OF2013.Text = "Basic settings"
        Me.CheckBox_Import_Basic_OF2013.Checked = True
        Me.CheckBox_Import_Basic_OF2013.Name = "CheckBox_Import_Basic_OF2013"
        Me.CheckBox_Import_Positions_OF2013.Location = New System.Drawing.Point(8, 72)
        Me.CheckBox_Import_Positions_OF2013.Size = New System.Drawing.Size(220, 20)
        Me.CheckBox_Import_Positions_OF2013.Text = "Positions"
        Me.CheckBox_Import_Positions_OF2013.Checked = True
        Me.CheckBox_Import_Positions_OF2013.Name = "CheckBox_Import_Positions_OF2013"
        Me.CheckBox_Import_Abilities_OF2013.Location = New System.Drawing.Point(8, 98)
        Me.CheckBox_Import_Abilities_OF2013.Size = New System.Drawing.Size(220, 20)
        Me.CheckBox_Import_Abilities_OF2013.Text = "Abilities"
        Me.CheckBox_Import_Abilities_OF2013.Checked = True
        Me.CheckBox_Import_Abilities_OF2013.Name = "CheckBox_Import_Abilities_OF2013"
        Me.CheckBox_Import_Player_Index_OF2013.Location = New System.Drawing.Point(8, 124)
        Me.CheckBox_Import_Player_Index_OF2013.Size = New System.Drawing.Size(220, 20)
        Me.CheckBox_Import_Player_Index_OF2013.Text = "Special abilities"
        Me.CheckBox_Import_Player_Index_OF2013.Checked = True
        Me.CheckBox_Import_Player_Index_OF2013.Name = "CheckBox_Import_Player_Index_OF2013"
        Me.CheckBox_Import_Appearance_OF2013.Location = New System.Drawing.Point(8, 150)
        Me.CheckBox_Import_Appearance_OF2013.Size = New System.Drawing.Size(220, 20)
        Me.CheckBox_Import_Appearance_OF2013.Text = "Appearance"
        Me.CheckBox_Import_Appearance_OF2013.Checked = True
        Me.CheckBox_Import_Appearance_OF2013.Name = "CheckBox_Import_Appearance_OF2013"
        Me.CheckBox_Import_Physique_OF2013.Location = New System.Drawing.Point(8, 176)
        Me.CheckBox_Import_Physique_OF2013.Size = New System.Drawing.Size(220, 20)
        Me.CheckBox_Import_Physique_OF2013.Text = "Physique"
        Me.CheckBox_Import_Physique_OF2013.Checked = True
        Me.CheckBox_Import_Physique_OF2013.Name = "CheckBox_Import_Physique_OF2013"
        Me.CheckBox_Import_Accessories_OF2013.Location = New System.Drawing.Point(8, 202)
        Me.CheckBox_Import_Accessories_OF2013.Size = New System.Drawing.Size(220, 20)
        Me.CheckBox_Import_Accessories_OF2013.Text = "Accessories"
        Me.CheckBox_Import_Accessories_OF2013.Checked = True
        Me.CheckBox_Import_Accessories_OF2013.Name = "CheckBox_Import_Accessories_OF2013"
        Me.CheckBox_Import_Motions_OF2013.Location = New System.Drawing.Point(8, 228)
        Me.CheckBox_Import_Motions_OF2013.Size = New System.Drawing.Size(220, 20)
        Me.CheckBox_Import_Motions_OF2013.Text = "Motions"
        Me.CheckBox_Import_Motions_OF2013.Checked = True
        Me.CheckBox_Import_Motions_OF2013.Name = "CheckBox_Import_Motions_OF2013"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.Label119)
        Me.GroupControl2.Controls.Add(Me.TextBox_Player_Index_OF2013)
        Me.GroupControl2.Controls.Add(Me.Label120)
        Me.GroupControl2.Controls.Add(Me.TextBox_Player_ID_OF2013)
        Me.GroupControl2.Controls.Add(Me.Label121)
        Me.GroupControl2.Controls.Add(Me.TextBox_Player_Name_OF2013)
        Me.GroupControl2.Controls.Add(Me.Label122)
        Me.GroupControl2.Controls.Add(Me.TextBox_Player_ShirtName_OF2013)
        Me.GroupControl2.Controls.Add(Me.Label123)
        Me.GroupControl2.Controls.Add(Me.TextBox_Player_Spacing_OF2013)
        Me.GroupControl2.Controls.Add(Me.Label124)
        Me.GroupControl2.Controls.Add(Me.TextBox_Player_Age_OF2013)
        Me.GroupControl2.Controls.Add(Me.Label125)
        Me.GroupControl2.Controls.Add(Me.TextBox_Player_Nationality_OF2013)
        Me.GroupControl2.Controls.Add(Me.Label126)
        Me.GroupControl2.Controls.Add(Me.TextBox_Player_Height_OF2013)
        Me.GroupControl2.Controls.Add(Me.Label132)
        Me.GroupControl2.Controls.Add(Me.TextBox_Player_Weight_OF2013)
        Me.GroupControl2.Controls.Add(Me.Label133)
        Me.GroupControl2.Controls.Add(Me.TextBox_Player_StrongerFoot_OF2013)
        Me.GroupControl2.Controls.Add(Me.Label134)
        Me.GroupControl2.Controls.Add(Me.TextBox_Player_FavouredSide_OF2013)
        Me.GroupControl2.Controls.Add(Me.Label135)
        Me.GroupControl2.Controls.Add(Me.TextBox_Player_Club_OF2013)
        Me.GroupControl2.Controls.Add(Me.Label136)
        Me.GroupControl2.Controls.Add(Me.TextBox_Player_Club_NB_OF2013)
        Me.GroupControl2.Controls.Add(Me.Label137)
        Me.GroupControl2.Controls.Add(Me.TextBox_Player_NationalTeam_OF2013)
        Me.GroupControl2.Controls.Add(Me.Label138)
        Me.GroupControl2.Controls.Add(Me.TextBox_Player_NationalTeam_NB_OF2013)
        Me.GroupControl2.Controls.Add(Me.Label139)
        Me.GroupControl2.Controls.Add(Me.TextBox_Player_ClassicTeam_OF2013)
        Me.GroupControl2.Controls.Add(Me.Label140)
        Me.GroupControl2.Controls.Add(Me.TextBox_Player_ClassicTeam_NB_OF2013)
        Me.GroupControl2.Controls.Add(Me.Label141)
        Me.GroupControl2.Controls.Add(Me.TextBox_Player_OtherTeam_OF2013)
        Me.GroupControl2.Controls.Add(Me.Label142)
        Me.GroupControl2.Controls.Add(Me.TextBox_Player_OtherTeam_NB_OF2013)
        Me.GroupControl2.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl2.Size = New System.Drawing.Size(250, 380)
        Me.GroupControl2.Text = "Player"
        Me.GroupControl2.Name = "GroupControl2"
        Me.Label119.Location = New System.Drawing.Point(6, 29)
        Me.Label119.Size = New System.Drawing.Size(82, 15)
        Me.Label119.Text = "Index"
        Me.Label119.Name = "Label119"
        Me.TextBox_Player_Index_OF2013.Location = New System.Drawing.Point(90, 26)
        Me.TextBox_Player_Index_OF2013.Size = New System.Drawing.Size(150, 20)
        Me.TextBox_Player_Index_OF2013.ReadOnly = True
        Me.TextBox_Player_Index_OF2013.Name = "TextBox_Player_Index_OF2013"
        Me.Label120.Location = New System.Drawing.Point(6, 52)
        Me.Label120.Size = New System.Drawing.Size(82, 15)
        Me.Label120.Text = "Player ID"
        Me.Label120.Name = "Label120"
        Me.TextBox_Player_ID_OF2013.Location = New System.Drawing.Point(90, 49)
        Me.TextBox_Player_ID_OF2013.Size = New System.Drawing.Size(150, 20)
        Me.TextBox_Player_ID_OF2013.ReadOnly = True
        Me.TextBox_Player_ID_OF2013.Name = "TextBox_Player_ID_OF2013"
        Me.Label121.Location = New System.Drawing.Point(6, 75)
        Me.Label121.Size = New System.Drawing.Size(82, 15)
        Me.Label121.Text = "Name"
        Me.Label121.Name = "Label121"
        Me.TextBox_Player_Name_OF2013.Location = New System.Drawing.Point(90, 72)
        Me.TextBox_Player_Name_OF2013.Size = New System.Drawing.Size(150, 20)
        Me.TextBox_Player_Name_OF2013.ReadOnly = True
        Me.TextBox_Player_Name_OF2013.Name = "TextBox_Player_Name_OF2013"
        Me.Label122.Location = New System.Drawing.Point(6, 98)
        Me.Label122.Size = New System.Drawing.Size(82, 15)
        Me.Label122.Text = "Shirt name"
        Me.Label122.Name = "Label122"
        Me.TextBox_Player_ShirtName_OF2013.Location = New System.Drawing.Point(90, 95)
        Me.TextBox_Player_ShirtName_OF2013.Size = New System.Drawing.Size(150, 20)
        Me.TextBox_Player_ShirtName_OF2013.ReadOnly = True
        Me.TextBox_Player_ShirtName_OF2013.Name = "TextBox_Player_ShirtName_OF2013"
        Me.Label123.Location = New System.Drawing.Point(6, 121)
        Me.Label123.Size = New System.Drawing.Size(82, 15)
        Me.Label123.Text = "Spacing"
        Me.Label123.Name = "Label123"
        Me.TextBox_Player_Spacing_OF2013.Location = New System.Drawing.Point(90, 118)
        Me.TextBox_Player_Spacing_OF2013.Size = New System.Drawing.Size(150, 20)
        Me.TextBox_Player_Spacing_OF2013.ReadOnly = True
        Me.TextBox_Player_Spacing_OF2013.Name = "TextBox_Player_Spacing_OF2013"
        Me.Label124.Location = New System.Drawing.Point(6, 144)
        Me.Label124.Size = New System.Drawing.Size(82, 15)
        Me.Label124.Text = "Age"
        Me.Label124.Name = "Label124"
        Me.TextBox_Player_Age_OF2013.Location = New System.Drawing.Point(90, 141)
        Me.TextBox_Player_Age_OF2013.Size = New System.Drawing.Size(150, 20)
        Me.TextBox_Player_Age_OF2013.ReadOnly = True
        Me.TextBox_Player_Age_OF2013.Name = "TextBox_Player_Age_OF2013"
        Me.Label125.Location = New System.Drawing.Point(6, 167)
        Me.Label125.Size = New System.Drawing.Size(82, 15)
        Me.Label125.Text = "Nationality"
        Me.Label125.Name = "Label125"
        Me.TextBox_Player_Nationality_OF2013.Location = New System.Drawing.Point(90, 164)
        Me.TextBox_Player_Nationality_OF2013.Size = New System.Drawing.Size(150, 20)
        Me.TextBox_Player_Nationality_OF2013.ReadOnly = True
        Me.TextBox_Player_Nationality_OF2013.Name = "TextBox_Player_Nationality_OF2013"
        Me.Label126.Location = New System.Drawing.Point(6, 190)
        Me.Label126.Size = New System.Drawing.Size(82, 15)
        Me.Label126.Text = "Height"
        Me.Label126.Name = "Label126"
        Me.TextBox_Player_Height_OF2013.Location = New System.Drawing.Point(90, 187)
        Me.TextBox_Player_Height_OF2013.Size = New System.Drawing.Size(150, 20)
        Me.TextBox_Player_Height_OF2013.ReadOnly = True
        Me.TextBox_Player_Height_OF2013.Name = "TextBox_Player_Height_OF2013"
        Me.Label132.Location = New System.Drawing.Point(6, 213)
        Me.Label132.Size = New System.Drawing.Size(82, 15)
        Me.Label132.Text = "Weight"
        Me.Label132.Name = "Label132"
        Me.TextBox_Player_Weight_OF2013.Location = New System.Drawing.Point(90, 210)
        Me.TextBox_Player_Weight_OF2013.Size = New System.Drawing.Size(150, 20)
        Me.TextBox_Player_Weight_OF2013.ReadOnly = True
        Me.TextBox_Player_Weight_OF2013.Name = "TextBox_Player_Weight_OF2013"
        Me.Label133.Location = New System.Drawing.Point(6, 236)
        Me.Label133.Size = New System.Drawing.Size(82, 15)
        Me.Label133.Text = "Stronger foot"
        Me.Label133.Name = "Label133"
        Me.TextBox_Player_StrongerFoot_OF2013.Location = New System.Drawing.Point(90, 233)
        Me.TextBox_Player_StrongerFoot_OF2013.Size = New System.Drawing.Size(150, 20)
        Me.TextBox_Player_StrongerFoot_OF2013.ReadOnly = True
        Me.TextBox_Player_StrongerFoot_OF2013.Name = "TextBox_Player_StrongerFoot_OF2013"
        Me.Label134.Location = New System.Drawing.Point(6, 259)
        Me.Label134.Size = New System.Drawing.Size(82, 15)
        Me.Label134.Text = "Favoured side"
        Me.Label134.Name = "Label134"
        Me.TextBox_Player_FavouredSide_OF2013.Location = New System.Drawing.Point(90, 256)
        Me.TextBox_Player_FavouredSide_OF2013.Size = New System.Drawing.Size(150, 20)
        Me.TextBox_Player_FavouredSide_OF2013.ReadOnly = True
        Me.TextBox_Player_FavouredSide_OF2013.Name = "TextBox_Player_FavouredSide_OF2013"
        Me.Label135.Location = New System.Drawing.Point(6, 282)
        Me.Label135.Size = New System.Drawing.Size(82, 15)
        Me.Label135.Text = "Club"
        Me.Label135.Name = "Label135"
        Me.TextBox_Player_Club_OF2013.Location = New System.Drawing.Point(90, 279)
        Me.TextBox_Player_Club_OF2013.Size = New System.Drawing.Size(95, 20)
        Me.TextBox_Player_Club_OF2013.ReadOnly = True
        Me.TextBox_Player_Club_OF2013.Name = "TextBox_Player_Club_OF2013"
        Me.Label136.Location = New System.Drawing.Point(188, 282)
        Me.Label136.Size = New System.Drawing.Size(22, 15)
        Me.Label136.Text = "N°"
        Me.Label136.Name = "Label136"
        Me.TextBox_Player_Club_NB_OF2013.Location = New System.Drawing.Point(210, 279)
        Me.TextBox_Player_Club_NB_OF2013.Size = New System.Drawing.Size(30, 20)
        Me.TextBox_Player_Club_NB_OF2013.ReadOnly = True
        Me.TextBox_Player_Club_NB_OF2013.Name = "TextBox_Player_Club_NB_OF2013"
        Me.Label137.Location = New System.Drawing.Point(6, 305)
        Me.Label137.Size = New System.Drawing.Size(82, 15)
        Me.Label137.Text = "National team"
        Me.Label137.Name = "Label137"
        Me.TextBox_Player_NationalTeam_OF2013.Location = New System.Drawing.Point(90, 302)
        Me.TextBox_Player_NationalTeam_OF2013.Size = New System.Drawing.Size(95, 20)
        Me.TextBox_Player_NationalTeam_OF2013.ReadOnly = True
        Me.TextBox_Player_NationalTeam_OF2013.Name = "TextBox_Player_NationalTeam_OF2013"
        Me.Label138.Location = New System.Drawing.Point(188, 305)
        Me.Label138.Size = New System.Drawing.Size(22, 15)
        Me.Label138.Text = "N°"
        Me.Label138.Name = "Label138"
        Me.TextBox_Player_NationalTeam_NB_OF2013.Location = New System.Drawing.Point(210, 302)
        Me.TextBox_Player_NationalTeam_NB_OF2013.Size = New System.Drawing.Size(30, 20)
        Me.TextBox_Player_NationalTeam_NB_OF2013.ReadOnly = True
        Me.TextBox_Player_NationalTeam_NB_OF2013.Name = "TextBox_Player_NationalTeam_NB_OF2013"
        Me.Label139.Location = New System.Drawing.Point(6, 328)
        Me.Label139.Size = New System.Drawing.Size(82, 15)
        Me.Label139.Text = "Classic team"
        Me.Label139.Name = "Label139"
        Me.TextBox_Player_ClassicTeam_OF2013.Location = New System.Drawing.Point(90, 325)
        Me.TextBox_Player_ClassicTeam_OF2013.Size = New System.Drawing.Size(95, 20)
        Me.TextBox_Player_ClassicTeam_OF2013.ReadOnly = True
        Me.TextBox_Player_ClassicTeam_OF2013.Name = "TextBox_Player_ClassicTeam_OF2013"
        Me.Label140.Location = New System.Drawing.Point(188, 328)
        Me.Label140.Size = New System.Drawing.Size(22, 15)
        Me.Label140.Text = "N°"
        Me.Label140.Name = "Label140"
        Me.TextBox_Player_ClassicTeam_NB_OF2013.Location = New System.Drawing.Point(210, 325)
        Me.TextBox_Player_ClassicTeam_NB_OF2013.Size = New System.Drawing.Size(30, 20)
        Me.TextBox_Player_ClassicTeam_NB_OF2013.ReadOnly = True
        Me.TextBox_Player_ClassicTeam_NB_OF2013.Name = "TextBox_Player_ClassicTeam_NB_OF2013"
        Me.Label141.Location = New System.Drawing.Point(6, 351)
        Me.Label141.Size = New System.Drawing.Size(82, 15)
        Me.Label141.Text = "Other team"
        Me.Label141.Name = "Label141"
        Me.TextBox_Player_OtherTeam_OF2013.Location = New System.Drawing.Point(90, 348)
        Me.TextBox_Player_OtherTeam_OF2013.Size = New System.Drawing.Size(95, 20)
        Me.TextBox_Player_OtherTeam_OF2013.ReadOnly = True
        Me.TextBox_Player_OtherTeam_OF2013.Name = "TextBox_Player_OtherTeam_OF2013"
        Me.Label142.Location = New System.Drawing.Point(188, 351)
        Me.Label142.Size = New System.Drawing.Size(22, 15)
        Me.Label142.Text = "N°"
        Me.Label142.Name = "Label142"
        Me.TextBox_Player_OtherTeam_NB_OF2013.Location = New System.Drawing.Point(210, 348)
        Me.TextBox_Player_OtherTeam_NB_OF2013.Size = New System.Drawing.Size(30, 20)
        Me.TextBox_Player_OtherTeam_NB_OF2013.ReadOnly = True
        Me.TextBox_Player_OtherTeam_NB_OF2013.Name = "TextBox_Player_OtherTeam_NB_OF2013"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.Label131)
        Me.GroupControl1.Controls.Add(Me.TextBox_Player_RegisteredPosition_OF2013)
        Me.GroupControl1.Controls.Add(Me.Label144)
        Me.GroupControl1.Controls.Add(Me.CheckBox_Player_GK_OF2013)
        Me.GroupControl1.Controls.Add(Me.CheckBox_Player_SW_OF2013)
        Me.GroupControl1.Controls.Add(Me.CheckBox_Player_CB_OF2013)
        Me.GroupControl1.Controls.Add(Me.CheckBox_Player_LB_OF2013)
        Me.GroupControl1.Controls.Add(Me.CheckBox_Player_RB_OF2013)
        Me.GroupControl1.Controls.Add(Me.CheckBox_Player_DMF_OF2013)
        Me.GroupControl1.Controls.Add(Me.CheckBox_Player_CMF_OF2013)
        Me.GroupControl1.Controls.Add(Me.CheckBox_Player_LMF_OF2013)
        Me.GroupControl1.Controls.Add(Me.CheckBox_Player_RMF_OF2013)
        Me.GroupControl1.Controls.Add(Me.CheckBox_Player_AMF_OF2013)
        Me.GroupControl1.Controls.Add(Me.CheckBox_Player_LWF_OF2013)
        Me.GroupControl1.Controls.Add(Me.CheckBox_Player_RWF_OF2013)
        Me.GroupControl1.Controls.Add(Me.CheckBox_Player_SS_OF2013)
        Me.GroupControl1.Controls.Add(Me.CheckBox_Player_CF_OF2013)
        Me.GroupControl1.Controls.Add(Me.PictureBox_Registered_Position)
        Me.GroupControl1.Location = New System.Drawing.Point(258, 3)
        Me.GroupControl1.Size = New System.Drawing.Size(200, 250)
        Me.GroupControl1.Text = "Positions"
        Me.GroupControl1.Name = "GroupControl1"
        Me.Label131.Location = New System.Drawing.Point(6, 27)
        Me.Label131.Size = New System.Drawing.Size(110, 15)
        Me.Label131.Text = "Registered position"
        Me.Label131.Name = "Label131"
        Me.TextBox_Player_RegisteredPosition_OF2013.Location = New System.Drawing.Point(120, 24)
        Me.TextBox_Player_RegisteredPosition_OF2013.Size = New System.Drawing.Size(50, 20)
        Me.TextBox_Player_RegisteredPosition_OF2013.ReadOnly = True
        Me.TextBox_Player_RegisteredPosition_OF2013.Name = "TextBox_Player_RegisteredPosition_OF2013"
        Me.Label144.Location = New System.Drawing.Point(6, 52)
        Me.Label144.Size = New System.Drawing.Size(110, 15)
        Me.Label144.Text = "Positions"
        Me.Label144.Name = "Label144"
        Me.CheckBox_Player_GK_OF2013.Location = New System.Drawing.Point(6, 70)
        Me.CheckBox_Player_GK_OF2013.Size = New System.Drawing.Size(58, 20)
        Me.CheckBox_Player_GK_OF2013.Text = "GK"
        Me.CheckBox_Player_GK_OF2013.AutoCheck = False
        Me.CheckBox_Player_GK_OF2013.Name = "CheckBox_Player_GK_OF2013"
        Me.CheckBox_Player_SW_OF2013.Location = New System.Drawing.Point(66, 70)
        Me.CheckBox_Player_SW_OF2013.Size = New System.Drawing.Size(58, 20)
        Me.CheckBox_Player_SW_OF2013.Text = "SW"
        Me.CheckBox_Player_SW_OF2013.AutoCheck = False
        Me.CheckBox_Player_SW_OF2013.Name = "CheckBox_Player_SW_OF2013"
        Me.CheckBox_Player_CB_OF2013.Location = New System.Drawing.Point(6, 92)
        Me.CheckBox_Player_CB_OF2013.Size = New System.Drawing.Size(58, 20)
        Me.CheckBox_Player_CB_OF2013.Text = "CB"
        Me.CheckBox_Player_CB_OF2013.AutoCheck = False
        Me.CheckBox_Player_CB_OF2013.Name = "CheckBox_Player_CB_OF2013"
        Me.CheckBox_Player_LB_OF2013.Location = New System.Drawing.Point(66, 92)
        Me.CheckBox_Player_LB_OF2013.Size = New System.Drawing.Size(58, 20)
        Me.CheckBox_Player_LB_OF2013.Text = "LB"
        Me.CheckBox_Player_LB_OF2013.AutoCheck = False
        Me.CheckBox_Player_LB_OF2013.Name = "CheckBox_Player_LB_OF2013"
        Me.CheckBox_Player_RB_OF2013.Location = New System.Drawing.Point(6, 114)
        Me.CheckBox_Player_RB_OF2013.Size = New System.Drawing.Size(58, 20)
        Me.CheckBox_Player_RB_OF2013.Text = "RB"
        Me.CheckBox_Player_RB_OF2013.AutoCheck = False
        Me.CheckBox_Player_RB_OF2013.Name = "CheckBox_Player_RB_OF2013"
        Me.CheckBox_Player_DMF_OF2013.Location = New System.Drawing.Point(66, 114)
        Me.CheckBox_Player_DMF_OF2013.Size = New System.Drawing.Size(58, 20)
        Me.CheckBox_Player_DMF_OF2013.Text = "DMF"
        Me.CheckBox_Player_DMF_OF2013.AutoCheck = False
        Me.CheckBox_Player_DMF_OF2013.Name = "CheckBox_Player_DMF_OF2013"
        Me.CheckBox_Player_CMF_OF2013.Location = New System.Drawing.Point(6, 136)
        Me.CheckBox_Player_CMF_OF2013.Size = New System.Drawing.Size(58, 20)
        Me.CheckBox_Player_CMF_OF2013.Text = "CMF"
        Me.CheckBox_Player_CMF_OF2013.AutoCheck = False
        Me.CheckBox_Player_CMF_OF2013.Name = "CheckBox_Player_CMF_OF2013"
        Me.CheckBox_Player_LMF_OF2013.Location = New System.Drawing.Point(66, 136)
        Me.CheckBox_Player_LMF_OF2013.Size = New System.Drawing.Size(58, 20)
        Me.CheckBox_Player_LMF_OF2013.Text = "LMF"
        Me.CheckBox_Player_LMF_OF2013.AutoCheck = False
        Me.CheckBox_Player_LMF_OF2013.Name = "CheckBox_Player_LMF_OF2013"
        Me.CheckBox_Player_RMF_OF2013.Location = New System.Drawing.Point(6, 158)
        Me.CheckBox_Player_RMF_OF2013.Size = New System.Drawing.Size(58, 20)
        Me.CheckBox_Player_RMF_OF2013.Text = "RMF"
        Me.CheckBox_Player_RMF_OF2013.AutoCheck = False
        Me.CheckBox_Player_RMF_OF2013.Name = "CheckBox_Player_RMF_OF2013"
        Me.CheckBox_Player_AMF_OF2013.Location = New System.Drawing.Point(66, 158)
        Me.CheckBox_Player_AMF_OF2013.Size = New System.Drawing.Size(58, 20)
        Me.CheckBox_Player_AMF_OF2013.Text = "AMF"
        Me.CheckBox_Player_AMF_OF2013.AutoCheck = False
        Me.CheckBox_Player_AMF_OF2013.Name = "CheckBox_Player_AMF_OF2013"
        Me.CheckBox_Player_LWF_OF2013.Location = New System.Drawing.Point(6, 180)
        Me.CheckBox_Player_LWF_OF2013.Size = New System.Drawing.Size(58, 20)
        Me.CheckBox_Player_LWF_OF2013.Text = "LWF"
        Me.CheckBox_Player_LWF_OF2013.AutoCheck = False
        Me.CheckBox_Player_LWF_OF2013.Name = "CheckBox_Player_LWF_OF2013"
        Me.CheckBox_Player_RWF_OF2013.Location = New System.Drawing.Point(66, 180)
        Me.CheckBox_Player_RWF_OF2013.Size = New System.Drawing.Size(58, 20)
        Me.CheckBox_Player_RWF_OF2013.Text = "RWF"
        Me.CheckBox_Player_RWF_OF2013.AutoCheck = False
        Me.CheckBox_Player_RWF_OF2013.Name = "CheckBox_Player_RWF_OF2013"
        Me.CheckBox_Player_SS_OF2013.Location = New System.Drawing.Point(6, 202)
        Me.CheckBox_Player_SS_OF2013.Size = New System.Drawing.Size(58, 20)
        Me.CheckBox_Player_SS_OF2013.Text = "SS"
        Me.CheckBox_Player_SS_OF2013.AutoCheck = False
        Me.CheckBox_Player_SS_OF2013.Name = "CheckBox_Player_SS_OF2013"
        Me.CheckBox_Player_CF_OF2013.Location = New System.Drawing.Point(66, 202)
        Me.CheckBox_Player_CF_OF2013.Size = New System.Drawing.Size(58, 20)
        Me.CheckBox_Player_CF_OF2013.Text = "CF"
        Me.CheckBox_Player_CF_OF2013.AutoCheck = False
        Me.CheckBox_Player_CF_OF2013.Name = "CheckBox_Player_CF_OF2013"
        Me.PictureBox_Registered_Position.Location = New System.Drawing.Point(130, 70)
        Me.PictureBox_Registered_Position.Size = New System.Drawing.Size(60, 150)
        Me.PictureBox_Registered_Position.Name = "PictureBox_Registered_Position"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label_Face_Mode_OF2013)
        Me.GroupBox12.Controls.Add(Me.Label_Face_Slot_OF2013)
        Me.GroupBox12.Controls.Add(Me.TextBox2)
        Me.GroupBox12.Location = New System.Drawing.Point(258, 258)
        Me.GroupBox12.Size = New System.Drawing.Size(200, 100)
        Me.GroupBox12.Text = "Face"
        Me.GroupBox12.Name = "GroupBox12"
        Me.Label_Face_Mode_OF2013.Location = New System.Drawing.Point(8, 22)
        Me.Label_Face_Mode_OF2013.Size = New System.Drawing.Size(184, 15)
        Me.Label_Face_Mode_OF2013.Text = "-"
        Me.Label_Face_Mode_OF2013.Name = "Label_Face_Mode_OF2013"
        Me.Label_Face_Slot_OF2013.Location = New System.Drawing.Point(8, 44)
        Me.Label_Face_Slot_OF2013.Size = New System.Drawing.Size(184, 15)
        Me.Label_Face_Slot_OF2013.Text = "-"
        Me.Label_Face_Slot_OF2013.Name = "Label_Face_Slot_OF2013"
        Me.TextBox2.Location = New System.Drawing.Point(8, 66)
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Name = "TextBox2"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.Label93)
        Me.GroupControl3.Controls.Add(Me.Label92)
        Me.GroupControl3.Controls.Add(Me.Label94)
        Me.GroupControl3.Controls.Add(Me.Label91)
        Me.GroupControl3.Controls.Add(Me.Label95)
        Me.GroupControl3.Controls.Add(Me.Label90)
        Me.GroupControl3.Controls.Add(Me.Label96)
        Me.GroupControl3.Controls.Add(Me.Label89)
        Me.GroupControl3.Controls.Add(Me.Label97)
        Me.GroupControl3.Controls.Add(Me.Label88)
        Me.GroupControl3.Controls.Add(Me.Label98)
        Me.GroupControl3.Controls.Add(Me.Label87)
        Me.GroupControl3.Controls.Add(Me.Label99)
        Me.GroupControl3.Controls.Add(Me.Label86)
        Me.GroupControl3.Controls.Add(Me.Label100)
        Me.GroupControl3.Controls.Add(Me.Label85)
        Me.GroupControl3.Controls.Add(Me.Label101)
        Me.GroupControl3.Controls.Add(Me.Label84)
        Me.GroupControl3.Controls.Add(Me.Label102)
        Me.GroupControl3.Controls.Add(Me.Label83)
        Me.GroupControl3.Controls.Add(Me.Label103)
        Me.GroupControl3.Controls.Add(Me.Label82)
        Me.GroupControl3.Controls.Add(Me.Label104)
        Me.GroupControl3.Controls.Add(Me.Label81)
        Me.GroupControl3.Controls.Add(Me.Label105)
        Me.GroupControl3.Controls.Add(Me.Label80)
        Me.GroupControl3.Controls.Add(Me.Label106)
        Me.GroupControl3.Controls.Add(Me.Label79)
        Me.GroupControl3.Controls.Add(Me.Label107)
        Me.GroupControl3.Controls.Add(Me.Label78)
        Me.GroupControl3.Controls.Add(Me.Label108)
        Me.GroupControl3.Controls.Add(Me.Label77)
        Me.GroupControl3.Controls.Add(Me.Label109)
        Me.GroupControl3.Controls.Add(Me.Label76)
        Me.GroupControl3.Controls.Add(Me.Label110)
        Me.GroupControl3.Controls.Add(Me.Label75)
        Me.GroupControl3.Controls.Add(Me.Label111)
        Me.GroupControl3.Controls.Add(Me.Label74)
        Me.GroupControl3.Controls.Add(Me.Label112)
        Me.GroupControl3.Controls.Add(Me.Label73)
        Me.GroupControl3.Controls.Add(Me.Label113)
        Me.GroupControl3.Controls.Add(Me.Label72)
        Me.GroupControl3.Controls.Add(Me.Label114)
        Me.GroupControl3.Controls.Add(Me.Label71)
        Me.GroupControl3.Controls.Add(Me.Label115)
        Me.GroupControl3.Controls.Add(Me.Label70)
        Me.GroupControl3.Controls.Add(Me.Label116)
        Me.GroupControl3.Controls.Add(Me.Label69)
        Me.GroupControl3.Controls.Add(Me.Label117)
        Me.GroupControl3.Controls.Add(Me.Label68)
        Me.GroupControl3.Controls.Add(Me.Label118)
        Me.GroupControl3.Controls.Add(Me.Label67)
        Me.GroupControl3.Controls.Add(Me.Label13)
        Me.GroupControl3.Controls.Add(Me.Label12)
        Me.GroupControl3.Controls.Add(Me.Label14)
        Me.GroupControl3.Controls.Add(Me.Label11)
        Me.GroupControl3.Controls.Add(Me.Label15)
        Me.GroupControl3.Controls.Add(Me.Label10)
        Me.GroupControl3.Location = New System.Drawing.Point(463, 3)
        Me.GroupControl3.Size = New System.Drawing.Size(225, 630)
        Me.GroupControl3.Text = "Abilities"
        Me.GroupControl3.Name = "GroupControl3"
        Me.Label93.Location = New System.Drawing.Point(6, 28)
        Me.Label93.Size = New System.Drawing.Size(160, 15)
        Me.Label93.Text = "Attack"
        Me.Label93.Name = "Label93"
        Me.Label92.Location = New System.Drawing.Point(170, 26)
        Me.Label92.Size = New System.Drawing.Size(45, 18)
        Me.Label92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label92.Name = "Label92"
        Me.Label94.Location = New System.Drawing.Point(6, 48)
        Me.Label94.Size = New System.Drawing.Size(160, 15)
        Me.Label94.Text = "Defence"
        Me.Label94.Name = "Label94"
        Me.Label91.Location = New System.Drawing.Point(170, 46)
        Me.Label91.Size = New System.Drawing.Size(45, 18)
        Me.Label91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label91.Name = "Label91"
        Me.Label95.Location = New System.Drawing.Point(6, 68)
        Me.Label95.Size = New System.Drawing.Size(160, 15)
        Me.Label95.Text = "Header Accuracy"
        Me.Label95.Name = "Label95"
        Me.Label90.Location = New System.Drawing.Point(170, 66)
        Me.Label90.Size = New System.Drawing.Size(45, 18)
        Me.Label90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label90.Name = "Label90"
        Me.Label96.Location = New System.Drawing.Point(6, 88)
        Me.Label96.Size = New System.Drawing.Size(160, 15)
        Me.Label96.Text = "Dribble Accuracy"
        Me.Label96.Name = "Label96"
        Me.Label89.Location = New System.Drawing.Point(170, 86)
        Me.Label89.Size = New System.Drawing.Size(45, 18)
        Me.Label89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label89.Name = "Label89"
        Me.Label97.Location = New System.Drawing.Point(6, 108)
        Me.Label97.Size = New System.Drawing.Size(160, 15)
        Me.Label97.Text = "Short Pass Accuracy"
        Me.Label97.Name = "Label97"
        Me.Label88.Location = New System.Drawing.Point(170, 106)
        Me.Label88.Size = New System.Drawing.Size(45, 18)
        Me.Label88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label88.Name = "Label88"
        Me.Label98.Location = New System.Drawing.Point(6, 128)
        Me.Label98.Size = New System.Drawing.Size(160, 15)
        Me.Label98.Text = "Short Pass Speed"
        Me.Label98.Name = "Label98"
        Me.Label87.Location = New System.Drawing.Point(170, 126)
        Me.Label87.Size = New System.Drawing.Size(45, 18)
        Me.Label87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label87.Name = "Label87"
        Me.Label99.Location = New System.Drawing.Point(6, 148)
        Me.Label99.Size = New System.Drawing.Size(160, 15)
        Me.Label99.Text = "Long Pass Accuracy"
        Me.Label99.Name = "Label99"
        Me.Label86.Location = New System.Drawing.Point(170, 146)
        Me.Label86.Size = New System.Drawing.Size(45, 18)
        Me.Label86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label86.Name = "Label86"
        Me.Label100.Location = New System.Drawing.Point(6, 168)
        Me.Label100.Size = New System.Drawing.Size(160, 15)
        Me.Label100.Text = "Long Pass Speed"
        Me.Label100.Name = "Label100"
        Me.Label85.Location = New System.Drawing.Point(170, 166)
        Me.Label85.Size = New System.Drawing.Size(45, 18)
        Me.Label85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label85.Name = "Label85"
        Me.Label101.Location = New System.Drawing.Point(6, 188)
        Me.Label101.Size = New System.Drawing.Size(160, 15)
        Me.Label101.Text = "Shot Accuracy"
        Me.Label101.Name = "Label101"
        Me.Label84.Location = New System.Drawing.Point(170, 186)
        Me.Label84.Size = New System.Drawing.Size(45, 18)
        Me.Label84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label84.Name = "Label84"
        Me.Label102.Location = New System.Drawing.Point(6, 208)
        Me.Label102.Size = New System.Drawing.Size(160, 15)
        Me.Label102.Text = "Place Kicking"
        Me.Label102.Name = "Label102"
        Me.Label83.Location = New System.Drawing.Point(170, 206)
        Me.Label83.Size = New System.Drawing.Size(45, 18)
        Me.Label83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label83.Name = "Label83"
        Me.Label103.Location = New System.Drawing.Point(6, 228)
        Me.Label103.Size = New System.Drawing.Size(160, 15)
        Me.Label103.Text = "Swerve"
        Me.Label103.Name = "Label103"
        Me.Label82.Location = New System.Drawing.Point(170, 226)
        Me.Label82.Size = New System.Drawing.Size(45, 18)
        Me.Label82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label82.Name = "Label82"
        Me.Label104.Location = New System.Drawing.Point(6, 248)
        Me.Label104.Size = New System.Drawing.Size(160, 15)
        Me.Label104.Text = "Ball Control"
        Me.Label104.Name = "Label104"
        Me.Label81.Location = New System.Drawing.Point(170, 246)
        Me.Label81.Size = New System.Drawing.Size(45, 18)
        Me.Label81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label81.Name = "Label81"
        Me.Label105.Location = New System.Drawing.Point(6, 268)
        Me.Label105.Size = New System.Drawing.Size(160, 15)
        Me.Label105.Text = "Weak Foot Accuracy"
        Me.Label105.Name = "Label105"
        Me.Label80.Location = New System.Drawing.Point(170, 266)
        Me.Label80.Size = New System.Drawing.Size(45, 18)
        Me.Label80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label80.Name = "Label80"
        Me.Label106.Location = New System.Drawing.Point(6, 288)
        Me.Label106.Size = New System.Drawing.Size(160, 15)
        Me.Label106.Text = "Weak Foot Usage"
        Me.Label106.Name = "Label106"
        Me.Label79.Location = New System.Drawing.Point(170, 286)
        Me.Label79.Size = New System.Drawing.Size(45, 18)
        Me.Label79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label79.Name = "Label79"
        Me.Label107.Location = New System.Drawing.Point(6, 308)
        Me.Label107.Size = New System.Drawing.Size(160, 15)
        Me.Label107.Text = "Goal Keeping Skills"
        Me.Label107.Name = "Label107"
        Me.Label78.Location = New System.Drawing.Point(170, 306)
        Me.Label78.Size = New System.Drawing.Size(45, 18)
        Me.Label78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label78.Name = "Label78"
        Me.Label108.Location = New System.Drawing.Point(6, 328)
        Me.Label108.Size = New System.Drawing.Size(160, 15)
        Me.Label108.Text = "Responsiveness"
        Me.Label108.Name = "Label108"
        Me.Label77.Location = New System.Drawing.Point(170, 326)
        Me.Label77.Size = New System.Drawing.Size(45, 18)
        Me.Label77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label77.Name = "Label77"
        Me.Label109.Location = New System.Drawing.Point(6, 348)
        Me.Label109.Size = New System.Drawing.Size(160, 15)
        Me.Label109.Text = "Explosive Power"
        Me.Label109.Name = "Label109"
        Me.Label76.Location = New System.Drawing.Point(170, 346)
        Me.Label76.Size = New System.Drawing.Size(45, 18)
        Me.Label76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label76.Name = "Label76"
        Me.Label110.Location = New System.Drawing.Point(6, 368)
        Me.Label110.Size = New System.Drawing.Size(160, 15)
        Me.Label110.Text = "Dribble Speed"
        Me.Label110.Name = "Label110"
        Me.Label75.Location = New System.Drawing.Point(170, 366)
        Me.Label75.Size = New System.Drawing.Size(45, 18)
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label75.Name = "Label75"
        Me.Label111.Location = New System.Drawing.Point(6, 388)
        Me.Label111.Size = New System.Drawing.Size(160, 15)
        Me.Label111.Text = "Top Speed"
        Me.Label111.Name = "Label111"
        Me.Label74.Location = New System.Drawing.Point(170, 386)
        Me.Label74.Size = New System.Drawing.Size(45, 18)
        Me.Label74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label74.Name = "Label74"
        Me.Label112.Location = New System.Drawing.Point(6, 408)
        Me.Label112.Size = New System.Drawing.Size(160, 15)
        Me.Label112.Text = "Body Balance"
        Me.Label112.Name = "Label112"
        Me.Label73.Location = New System.Drawing.Point(170, 406)
        Me.Label73.Size = New System.Drawing.Size(45, 18)
        Me.Label73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label73.Name = "Label73"
        Me.Label113.Location = New System.Drawing.Point(6, 428)
        Me.Label113.Size = New System.Drawing.Size(160, 15)
        Me.Label113.Text = "Stamina"
        Me.Label113.Name = "Label113"
        Me.Label72.Location = New System.Drawing.Point(170, 426)
        Me.Label72.Size = New System.Drawing.Size(45, 18)
        Me.Label72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label72.Name = "Label72"
        Me.Label114.Location = New System.Drawing.Point(6, 448)
        Me.Label114.Size = New System.Drawing.Size(160, 15)
        Me.Label114.Text = "Kicking Power"
        Me.Label114.Name = "Label114"
        Me.Label71.Location = New System.Drawing.Point(170, 446)
        Me.Label71.Size = New System.Drawing.Size(45, 18)
        Me.Label71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label71.Name = "Label71"
        Me.Label115.Location = New System.Drawing.Point(6, 468)
        Me.Label115.Size = New System.Drawing.Size(160, 15)
        Me.Label115.Text = "Jump"
        Me.Label115.Name = "Label115"
        Me.Label70.Location = New System.Drawing.Point(170, 466)
        Me.Label70.Size = New System.Drawing.Size(45, 18)
        Me.Label70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label70.Name = "Label70"
        Me.Label116.Location = New System.Drawing.Point(6, 488)
        Me.Label116.Size = New System.Drawing.Size(160, 15)
        Me.Label116.Text = "Injury"
        Me.Label116.Name = "Label116"
        Me.Label69.Location = New System.Drawing.Point(170, 486)
        Me.Label69.Size = New System.Drawing.Size(45, 18)
        Me.Label69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label69.Name = "Label69"
        Me.Label117.Location = New System.Drawing.Point(6, 508)
        Me.Label117.Size = New System.Drawing.Size(160, 15)
        Me.Label117.Text = "ATK Awareness"
        Me.Label117.Name = "Label117"
        Me.Label68.Location = New System.Drawing.Point(170, 506)
        Me.Label68.Size = New System.Drawing.Size(45, 18)
        Me.Label68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label68.Name = "Label68"
        Me.Label118.Location = New System.Drawing.Point(6, 528)
        Me.Label118.Size = New System.Drawing.Size(160, 15)
        Me.Label118.Text = "DEF Awareness"
        Me.Label118.Name = "Label118"
        Me.Label67.Location = New System.Drawing.Point(170, 526)
        Me.Label67.Size = New System.Drawing.Size(45, 18)
        Me.Label67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label67.Name = "Label67"
        Me.Label13.Location = New System.Drawing.Point(6, 548)
        Me.Label13.Size = New System.Drawing.Size(160, 15)
        Me.Label13.Text = "Form"
        Me.Label13.Name = "Label13"
        Me.Label12.Location = New System.Drawing.Point(170, 546)
        Me.Label12.Size = New System.Drawing.Size(45, 18)
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label12.Name = "Label12"
        Me.Label14.Location = New System.Drawing.Point(6, 568)
        Me.Label14.Size = New System.Drawing.Size(160, 15)
        Me.Label14.Text = "Tenacity"
        Me.Label14.Name = "Label14"
        Me.Label11.Location = New System.Drawing.Point(170, 566)
        Me.Label11.Size = New System.Drawing.Size(45, 18)
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label11.Name = "Label11"
        Me.Label15.Location = New System.Drawing.Point(6, 588)
        Me.Label15.Size = New System.Drawing.Size(160, 15)
        Me.Label15.Text = "Teamwork"
        Me.Label15.Name = "Label15"
        Me.Label10.Location = New System.Drawing.Point(170, 586)
        Me.Label10.Size = New System.Drawing.Size(45, 18)
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label10.Name = "Label10"
        Me.Label16.Location = New System.Drawing.Point(8, 8)
        Me.Label16.Size = New System.Drawing.Size(200, 18)
        Me.Label16.Text = "P01 Classic N°10"
        Me.Label16.Enabled = False
        Me.Label16.Name = "Label16"
        Me.Label17.Location = New System.Drawing.Point(8, 30)
        Me.Label17.Size = New System.Drawing.Size(200, 18)
        Me.Label17.Text = "P02 Anchor Man"
        Me.Label17.Enabled = False
        Me.Label17.Name = "Label17"
        Me.Label18.Location = New System.Drawing.Point(8, 52)
        Me.Label18.Size = New System.Drawing.Size(200, 18)
        Me.Label18.Text = "P03 Trickster"
        Me.Label18.Enabled = False
        Me.Label18.Name = "Label18"
        Me.Label19.Location = New System.Drawing.Point(8, 74)
        Me.Label19.Size = New System.Drawing.Size(200, 18)
        Me.Label19.Text = "P04 Darting Run"
        Me.Label19.Enabled = False
        Me.Label19.Name = "Label19"
        Me.Label20.Location = New System.Drawing.Point(8, 96)
        Me.Label20.Size = New System.Drawing.Size(200, 18)
        Me.Label20.Text = "P05 Mazing Run"
        Me.Label20.Enabled = False
        Me.Label20.Name = "Label20"
        Me.Label21.Location = New System.Drawing.Point(8, 118)
        Me.Label21.Size = New System.Drawing.Size(200, 18)
        Me.Label21.Text = "P06 Pinpoint Pass"
        Me.Label21.Enabled = False
        Me.Label21.Name = "Label21"
        Me.Label22.Location = New System.Drawing.Point(8, 140)
        Me.Label22.Size = New System.Drawing.Size(200, 18)
        Me.Label22.Text = "P07 Early Cross"
        Me.Label22.Enabled = False
        Me.Label22.Name = "Label22"
        Me.Label23.Location = New System.Drawing.Point(8, 162)
        Me.Label23.Size = New System.Drawing.Size(200, 18)
        Me.Label23.Text = "P08 Box-to-Box"
        Me.Label23.Enabled = False
        Me.Label23.Name = "Label23"
        Me.Label24.Location = New System.Drawing.Point(8, 184)
        Me.Label24.Size = New System.Drawing.Size(200, 18)
        Me.Label24.Text = "P09 Incisive Run"
        Me.Label24.Enabled = False
        Me.Label24.Name = "Label24"
        Me.Label25.Location = New System.Drawing.Point(8, 206)
        Me.Label25.Size = New System.Drawing.Size(200, 18)
        Me.Label25.Text = "P10 Long Ranger"
        Me.Label25.Enabled = False
        Me.Label25.Name = "Label25"
        Me.Label26.Location = New System.Drawing.Point(8, 228)
        Me.Label26.Size = New System.Drawing.Size(200, 18)
        Me.Label26.Text = "P11 Enforcer"
        Me.Label26.Enabled = False
        Me.Label26.Name = "Label26"
        Me.Label27.Location = New System.Drawing.Point(8, 250)
        Me.Label27.Size = New System.Drawing.Size(200, 18)
        Me.Label27.Text = "P12 Goal Poacher"
        Me.Label27.Enabled = False
        Me.Label27.Name = "Label27"
        Me.Label28.Location = New System.Drawing.Point(8, 272)
        Me.Label28.Size = New System.Drawing.Size(200, 18)
        Me.Label28.Text = "P13 Dummy Runner"
        Me.Label28.Enabled = False
        Me.Label28.Name = "Label28"
        Me.Label29.Location = New System.Drawing.Point(8, 294)
        Me.Label29.Size = New System.Drawing.Size(200, 18)
        Me.Label29.Text = "P14 Free Roaming"
        Me.Label29.Enabled = False
        Me.Label29.Name = "Label29"
        Me.Label30.Location = New System.Drawing.Point(8, 316)
        Me.Label30.Size = New System.Drawing.Size(200, 18)
        Me.Label30.Text = "P15 Talisman"
        Me.Label30.Enabled = False
        Me.Label30.Name = "Label30"
        Me.Label31.Location = New System.Drawing.Point(8, 338)
        Me.Label31.Size = New System.Drawing.Size(200, 18)
        Me.Label31.Text = "P16 Fox In The Box"
        Me.Label31.Enabled = False
        Me.Label31.Name = "Label31"
        Me.Label32.Location = New System.Drawing.Point(8, 360)
        Me.Label32.Size = New System.Drawing.Size(200, 18)
        Me.Label32.Text = "P17 Offensive Fullback"
        Me.Label32.Enabled = False
        Me.Label32.Name = "Label32"
        Me.Label33.Location = New System.Drawing.Point(8, 382)
        Me.Label33.Size = New System.Drawing.Size(200, 18)
        Me.Label33.Text = "P18 Track Back"
        Me.Label33.Enabled = False
        Me.Label33.Name = "Label33"
        Me.Label34.Location = New System.Drawing.Point(230, 8)
        Me.Label34.Size = New System.Drawing.Size(200, 18)
        Me.Label34.Text = "S01 One-Touch Play"
        Me.Label34.Enabled = False
        Me.Label34.Name = "Label34"
        Me.Label35.Location = New System.Drawing.Point(230, 30)
        Me.Label35.Size = New System.Drawing.Size(200, 18)
        Me.Label35.Text = "S02 Outside Curve"
        Me.Label35.Enabled = False
        Me.Label35.Name = "Label35"
        Me.Label36.Location = New System.Drawing.Point(230, 52)
        Me.Label36.Size = New System.Drawing.Size(200, 18)
        Me.Label36.Text = "S03 Long Throw"
        Me.Label36.Enabled = False
        Me.Label36.Name = "Label36"
        Me.Label37.Location = New System.Drawing.Point(230, 74)
        Me.Label37.Size = New System.Drawing.Size(200, 18)
        Me.Label37.Text = "S04 Super-Sub"
        Me.Label37.Enabled = False
        Me.Label37.Name = "Label37"
        Me.Label38.Location = New System.Drawing.Point(230, 96)
        Me.Label38.Size = New System.Drawing.Size(200, 18)
        Me.Label38.Text = "S05 Speed Merchant"
        Me.Label38.Enabled = False
        Me.Label38.Name = "Label38"
        Me.Label39.Location = New System.Drawing.Point(230, 118)
        Me.Label39.Size = New System.Drawing.Size(200, 18)
        Me.Label39.Text = "S06 Long Range Drive"
        Me.Label39.Enabled = False
        Me.Label39.Name = "Label39"
        Me.Label40.Location = New System.Drawing.Point(230, 140)
        Me.Label40.Size = New System.Drawing.Size(200, 18)
        Me.Label40.Text = "S07 Shoulder Feint Skills"
        Me.Label40.Enabled = False
        Me.Label40.Name = "Label40"
        Me.Label41.Location = New System.Drawing.Point(230, 162)
        Me.Label41.Size = New System.Drawing.Size(200, 18)
        Me.Label41.Text = "S08 Turning Skills"
        Me.Label41.Enabled = False
        Me.Label41.Name = "Label41"
        Me.Label44.Location = New System.Drawing.Point(230, 184)
        Me.Label44.Size = New System.Drawing.Size(200, 18)
        Me.Label44.Text = "S09 Roulette Skills"
        Me.Label44.Enabled = False
        Me.Label44.Name = "Label44"
        Me.Label45.Location = New System.Drawing.Point(230, 206)
        Me.Label45.Size = New System.Drawing.Size(200, 18)
        Me.Label45.Text = "S10 Flip Flap Skills"
        Me.Label45.Enabled = False
        Me.Label45.Name = "Label45"
        Me.Label46.Location = New System.Drawing.Point(230, 228)
        Me.Label46.Size = New System.Drawing.Size(200, 18)
        Me.Label46.Text = "S11 Flicking Skills"
        Me.Label46.Enabled = False
        Me.Label46.Name = "Label46"
        Me.Label47.Location = New System.Drawing.Point(230, 250)
        Me.Label47.Size = New System.Drawing.Size(200, 18)
        Me.Label47.Text = "S12 Scissors Skills"
        Me.Label47.Enabled = False
        Me.Label47.Name = "Label47"
        Me.Label48.Location = New System.Drawing.Point(230, 272)
        Me.Label48.Size = New System.Drawing.Size(200, 18)
        Me.Label48.Text = "S13 Step On Skills"
        Me.Label48.Enabled = False
        Me.Label48.Name = "Label48"
        Me.Label49.Location = New System.Drawing.Point(230, 294)
        Me.Label49.Size = New System.Drawing.Size(200, 18)
        Me.Label49.Text = "S14 Deft Touch Skills"
        Me.Label49.Enabled = False
        Me.Label49.Name = "Label49"
        Me.Label50.Location = New System.Drawing.Point(230, 316)
        Me.Label50.Size = New System.Drawing.Size(200, 18)
        Me.Label50.Text = "S15 Knuckle Shot"
        Me.Label50.Enabled = False
        Me.Label50.Name = "Label50"
        Me.Label51.Location = New System.Drawing.Point(230, 338)
        Me.Label51.Size = New System.Drawing.Size(200, 18)
        Me.Label51.Text = "S16 Jumping Volley"
        Me.Label51.Enabled = False
        Me.Label51.Name = "Label51"
        Me.Label52.Location = New System.Drawing.Point(230, 360)
        Me.Label52.Size = New System.Drawing.Size(200, 18)
        Me.Label52.Text = "S17 Scissor Kick"
        Me.Label52.Enabled = False
        Me.Label52.Name = "Label52"
        Me.Label53.Location = New System.Drawing.Point(230, 382)
        Me.Label53.Size = New System.Drawing.Size(200, 18)
        Me.Label53.Text = "S18 Heel Flick"
        Me.Label53.Enabled = False
        Me.Label53.Name = "Label53"
        Me.Label54.Location = New System.Drawing.Point(230, 404)
        Me.Label54.Size = New System.Drawing.Size(200, 18)
        Me.Label54.Text = "S19 Weighted Pass"
        Me.Label54.Enabled = False
        Me.Label54.Name = "Label54"
        Me.Label55.Location = New System.Drawing.Point(230, 426)
        Me.Label55.Size = New System.Drawing.Size(200, 18)
        Me.Label55.Text = "S20 Double Touch"
        Me.Label55.Enabled = False
        Me.Label55.Name = "Label55"
        Me.Label56.Location = New System.Drawing.Point(230, 448)
        Me.Label56.Size = New System.Drawing.Size(200, 18)
        Me.Label56.Text = "S21 Run Around"
        Me.Label56.Enabled = False
        Me.Label56.Name = "Label56"
        Me.Label57.Location = New System.Drawing.Point(230, 470)
        Me.Label57.Size = New System.Drawing.Size(200, 18)
        Me.Label57.Text = "S22 Sombrero"
        Me.Label57.Enabled = False
        Me.Label57.Name = "Label57"
        Me.Label58.Location = New System.Drawing.Point(230, 492)
        Me.Label58.Size = New System.Drawing.Size(200, 18)
        Me.Label58.Text = "S23 180 Drag"
        Me.Label58.Enabled = False
        Me.Label58.Name = "Label58"
        Me.Label59.Location = New System.Drawing.Point(230, 514)
        Me.Label59.Size = New System.Drawing.Size(200, 18)
        Me.Label59.Text = "S24 Lunging Tackle"
        Me.Label59.Enabled = False
        Me.Label59.Name = "Label59"
        Me.Label60.Location = New System.Drawing.Point(230, 536)
        Me.Label60.Size = New System.Drawing.Size(200, 18)
        Me.Label60.Text = "S25 Diving Header"
        Me.Label60.Enabled = False
        Me.Label60.Name = "Label60"
        Me.Label61.Location = New System.Drawing.Point(230, 558)
        Me.Label61.Size = New System.Drawing.Size(200, 18)
        Me.Label61.Text = "S26 GK Long Throw"
        Me.Label61.Enabled = False
        Me.Label61.Name = "Label61"
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Size = New System.Drawing.Size(692, 20)
        Me.Label1.Text = "Rosters of the last imported team (OF1)"
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Name = "Label1"
        Me.DataGridView_Table_Players_OF2013.Location = New System.Drawing.Point(0, 20)
        Me.DataGridView_Table_Players_OF2013.Size = New System.Drawing.Size(692, 728)
        Me.DataGridView_Table_Players_OF2013.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Table_Players_OF2013.ReadOnly = True
        Me.DataGridView_Table_Players_OF2013.Name = "DataGridView_Table_Players_OF2013"
        Me.ImageListSub_Tab.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageListSub_Tab.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList_Nationalities.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList_Nationalities.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList_Nationalites_2012.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList_Nationalites_2012.ImageSize = New System.Drawing.Size(16, 16)
        Me.ToolTip1.SetToolTip(Me.TextBox_Nb_Player_1, "Shirt number (Enter to save)")
        Me.ToolTip1.SetToolTip(Me.TextBox173, "Registered position")
        Me.ToolTip1.SetToolTip(Me.TextBox98, "Face / Hair slots")
        Me.ToolTip1.SetToolTip(Me.TextBox12, "Skin colour")
        Me.ToolTip1.SetToolTip(Me.TextBox_Nb_Player_2, "Shirt number (Enter to save)")
        Me.ToolTip1.SetToolTip(Me.TextBox174, "Registered position")
        Me.ToolTip1.SetToolTip(Me.TextBox165, "Face / Hair slots")
        Me.ToolTip1.SetToolTip(Me.TextBox13, "Skin colour")
        Me.CheckBox_Import_Rosters_OF2013.Checked = True
        Me.RadioButton_Import_Mode_OF2013.Checked = True
        Me.RadioButton_Sel_Team_OF2013.Checked = True
        '
        'Transfers_2013_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1280, 920)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip_Main_Team)
        Me.Name = "Transfers_2013_Form"
        Me.Text = "Transfers"
        CType(Me.DataGridView_Table_Players_OF2013, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        CType(Me.PictureBox_Registered_Position, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_First_Index_OF2_2013, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Last_Index_OF1_2013, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_First_Index_OF1_2013, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupControl5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupControl7.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabControl1.ResumeLayout(False)
        Me.ContextMenuStripListview2.ResumeLayout(False)
        Me.ContextMenuStripListview1.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.ToolStrip_Main_Team.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
