Imports PES2013Lib.Common
Imports PESLib.Common
Imports VB = Microsoft.VisualBasic
Imports PES2013Lib.PES2013DataBase
Imports System.Drawing.Drawing2D
Imports System.Security.Cryptography
Imports System.Drawing
Imports System.Drawing.Imaging
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports Be.Windows.Forms
Imports PESLib.Player
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Media
Imports DevExpress.XtraSplashScreen
Imports System.Windows
Imports PESLib.Lang
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop
Imports DevExpress.Data.Filtering
Imports PES2013Lib

Partial Public Class Main_2013_Form
    Inherits PESLib.Player.FormExtended
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        '
        'DataColumn2738
        '
        DataColumn2738.DataType = GetType(Short)
        '
        'DataColumn2739
        '
        DataColumn2739.ColumnName = "GKHomeBack_Num_Pos_LR"
        DataColumn2739.DataType = GetType(Short)
        '
        'DataColumn2740
        '
        DataColumn2740.ColumnName = "GKHomeBack_Num_Size"
        DataColumn2740.DataType = GetType(Short)
        '
        'DataColumn2741
        '
        DataColumn2741.ColumnName = "GKHomeFront_Num_Pos_UD"
        DataColumn2741.DataType = GetType(Short)
        '
        'DataColumn2742
        '
        DataColumn2742.ColumnName = "GKHomeFront_Num_Pos_LR"
        DataColumn2742.DataType = GetType(Short)
        '
        'DataColumn2743
        '
        DataColumn2743.ColumnName = "GKHomeShort_Num_Size"
        DataColumn2743.DataType = GetType(Short)
        '
        'DataColumn2744
        '
        DataColumn2744.ColumnName = "GKHomeShort_Num_Pos_LR"
        DataColumn2744.DataType = GetType(Short)
        '
        'DataColumn2745
        '
        DataColumn2745.ColumnName = "GKHomeShort_Num_Pos_UD"
        DataColumn2745.DataType = GetType(Short)
        '
        'DataColumn2746
        '
        DataColumn2746.ColumnName = "GKHome_Font_Pos"
        DataColumn2746.DataType = GetType(Short)
        '
        'DataColumn2747
        '
        DataColumn2747.ColumnName = "GKHome_Font_Size"
        DataColumn2747.DataType = GetType(Short)
        '
        'DataColumn2748
        '
        DataColumn2748.ColumnName = "GKHome_Tecfit"
        DataColumn2748.DataType = GetType(Short)
        '
        'DataColumn2749
        '
        DataColumn2749.ColumnName = "PlHomeBack_Num_Pos_LR"
        DataColumn2749.DataType = GetType(Short)
        '
        'DataColumn2750
        '
        DataColumn2750.ColumnName = "PlHomeBack_Num_Size"
        DataColumn2750.DataType = GetType(Short)
        '
        'DataColumn2751
        '
        DataColumn2751.ColumnName = "PlHomeFront_Num_Pos_UD"
        DataColumn2751.DataType = GetType(Short)
        '
        'DataColumn2752
        '
        DataColumn2752.ColumnName = "PlHomeFront_Num_Pos_LR"
        DataColumn2752.DataType = GetType(Short)
        '
        'DataColumn2753
        '
        DataColumn2753.ColumnName = "PlHomeShort_Num_Size"
        DataColumn2753.DataType = GetType(Short)
        '
        'DataColumn2754
        '
        DataColumn2754.ColumnName = "PlHomeShort_Num_Pos_LR"
        DataColumn2754.DataType = GetType(Short)
        '
        'DataColumn2755
        '
        DataColumn2755.ColumnName = "PlHomeShort_Num_Pos_UD"
        DataColumn2755.DataType = GetType(Short)
        '
        'DataColumn2756
        '
        DataColumn2756.ColumnName = "PlHome_Font_Pos"
        DataColumn2756.DataType = GetType(Short)
        '
        'DataColumn2757
        '
        DataColumn2757.ColumnName = "PlHome_Font_Size"
        DataColumn2757.DataType = GetType(Short)
        '
        'DataColumn2758
        '
        DataColumn2758.ColumnName = "PlHome_Tecfit"
        DataColumn2758.DataType = GetType(Short)
        '
        'DataColumn2759
        '
        DataColumn2759.ColumnName = "GKAwayBack_Num_Pos_LR"
        DataColumn2759.DataType = GetType(Short)
        '
        'DataColumn2760
        '
        DataColumn2760.ColumnName = "GKAwayBack_Num_Size"
        DataColumn2760.DataType = GetType(Short)
        '
        'DataColumn2761
        '
        DataColumn2761.ColumnName = "GKAwayFront_Num_Pos_UD"
        DataColumn2761.DataType = GetType(Short)
        '
        'DataColumn2762
        '
        DataColumn2762.ColumnName = "GKAwayFront_Num_Pos_LR"
        DataColumn2762.DataType = GetType(Short)
        '
        'DataColumn2763
        '
        DataColumn2763.ColumnName = "GKAwayShort_Num_Size"
        DataColumn2763.DataType = GetType(Short)
        '
        'DataColumn2764
        '
        DataColumn2764.ColumnName = "GKAwayShort_Num_Pos_LR"
        DataColumn2764.DataType = GetType(Short)
        '
        'DataColumn2765
        '
        DataColumn2765.ColumnName = "GKAwayShort_Num_Pos_UD"
        DataColumn2765.DataType = GetType(Short)
        '
        'DataColumn2766
        '
        DataColumn2766.ColumnName = "GKAway_Font_Pos"
        DataColumn2766.DataType = GetType(Short)
        '
        'DataColumn2767
        '
        DataColumn2767.ColumnName = "GKAway_Font_Size"
        DataColumn2767.DataType = GetType(Short)
        '
        'DataColumn2768
        '
        DataColumn2768.ColumnName = "GKAway_Tecfit"
        DataColumn2768.DataType = GetType(Short)
        '
        'DataColumn2769
        '
        DataColumn2769.ColumnName = "PlAwayBack_Num_Pos_LR"
        DataColumn2769.DataType = GetType(Short)
        '
        'DataColumn2770
        '
        DataColumn2770.ColumnName = "PlAwayBack_Num_Size"
        DataColumn2770.DataType = GetType(Short)
        '
        'DataColumn2771
        '
        DataColumn2771.ColumnName = "PlAwayFront_Num_Pos_UD"
        DataColumn2771.DataType = GetType(Short)
        '
        'DataColumn2772
        '
        DataColumn2772.ColumnName = "PlAwayFront_Num_Pos_LR"
        DataColumn2772.DataType = GetType(Short)
        '
        'DataColumn2773
        '
        DataColumn2773.ColumnName = "PlAwayShort_Num_Size"
        DataColumn2773.DataType = GetType(Short)
        '
        'DataColumn2774
        '
        DataColumn2774.ColumnName = "PlAwayShort_Num_Pos_LR"
        DataColumn2774.DataType = GetType(Short)
        '
        'DataColumn2775
        '
        DataColumn2775.ColumnName = "PlAwayShort_Num_Pos_UD"
        DataColumn2775.DataType = GetType(Short)
        '
        'DataColumn2776
        '
        DataColumn2776.ColumnName = "PlAway_Font_Pos"
        DataColumn2776.DataType = GetType(Short)
        '
        'DataColumn2777
        '
        DataColumn2777.ColumnName = "PlAway_Font_Size"
        DataColumn2777.DataType = GetType(Short)
        '
        'DataColumn2778
        '
        DataColumn2778.ColumnName = "PlAway_Tecfit"
        DataColumn2778.DataType = GetType(Short)
        '
        'DataColumn2779
        '
        DataColumn2779.ColumnName = "TeamName_Brasilian"
        '
        'DataColumn2780
        '
        DataColumn2780.ColumnName = "TeamName_Turkish"
        '
        'DataColumn2781
        '
        DataColumn2781.ColumnName = "TeamName_Unk"
        '
        'DataColumn2782
        '
        DataColumn2782.ColumnName = "ID_Formation"
        DataColumn2782.DataType = GetType(UInt32)
        '
        'DataColumn2783
        '
        DataColumn2783.ColumnName = "GKHomeFront_Num_Size"
        DataColumn2783.DataType = GetType(Short)
        '
        'DataColumn2784
        '
        DataColumn2784.ColumnName = "PlHomeFront_Num_Size"
        DataColumn2784.DataType = GetType(Short)
        '
        'DataColumn2785
        '
        DataColumn2785.ColumnName = "GKAwayFront_Num_Size"
        DataColumn2785.DataType = GetType(Short)
        '
        'DataColumn2786
        '
        DataColumn2786.ColumnName = "PlAwayFront_Num_Size"
        DataColumn2786.DataType = GetType(Short)
        '
        'DataColumn2787
        '
        DataColumn2787.ColumnName = "GKHomeShortColor"
        '
        'DataColumn2788
        '
        DataColumn2788.ColumnName = "PlHomeShortColor"
        '
        'DataColumn2789
        '
        DataColumn2789.ColumnName = "GKAwayShortColor"
        '
        'DataColumn2790
        '
        DataColumn2790.ColumnName = "PlAwayShortColor"
        '
        'DataColumn2791
        '
        DataColumn2791.ColumnName = "GKHomeSocksColor"
        '
        'DataColumn2792
        '
        DataColumn2792.ColumnName = "PlHomeSocksColor"
        '
        'DataColumn2793
        '
        DataColumn2793.ColumnName = "GKAwaySocksColor"
        '
        'DataColumn2794
        '
        DataColumn2794.ColumnName = "PlAwaySocksColor"
        '
        'DataColumn2795
        '
        DataColumn2795.ColumnName = "GKHomeSecondShirtColor"
        '
        'DataColumn2796
        '
        DataColumn2796.ColumnName = "PlHomeSecondShirtColor"
        '
        'DataColumn2797
        '
        DataColumn2797.ColumnName = "GKAwaySecondShirtColor"
        '
        'DataColumn2798
        '
        DataColumn2798.ColumnName = "PlAwaySecondShirtColor"
        '
        'DataColumn2799
        '
        DataColumn2799.ColumnName = "GKHome_Icon_Form"
        DataColumn2799.DataType = GetType(Short)
        '
        'DataColumn2800
        '
        DataColumn2800.ColumnName = "PlHome_Icon_Form"
        DataColumn2800.DataType = GetType(Short)
        '
        'DataColumn2801
        '
        DataColumn2801.ColumnName = "GKAway_Icon_Form"
        DataColumn2801.DataType = GetType(Short)
        '
        'DataColumn2802
        '
        DataColumn2802.ColumnName = "PlAway_Icon_Form"
        DataColumn2802.DataType = GetType(Short)
        '
        'DataColumn2803
        '
        DataColumn2803.ColumnName = "GKHome_Long_Sleeve_Badge_Left_Pos"
        DataColumn2803.DataType = GetType(Short)
        '
        'DataColumn2804
        '
        DataColumn2804.ColumnName = "GKHome_Short_Sleeve_Badge_Left_Pos"
        DataColumn2804.DataType = GetType(Short)
        '
        'DataColumn2805
        '
        DataColumn2805.ColumnName = "GKHome_Long_Sleeve_Badge_Right_Pos"
        DataColumn2805.DataType = GetType(Short)
        '
        'DataColumn2806
        '
        DataColumn2806.ColumnName = "GKHome_Short_Sleeve_Badge_Right_Pos"
        DataColumn2806.DataType = GetType(Short)
        '
        'DataColumn2807
        '
        DataColumn2807.ColumnName = "PlHome_Long_Sleeve_Badge_Left_Pos"
        DataColumn2807.DataType = GetType(Short)
        '
        'DataColumn2808
        '
        DataColumn2808.ColumnName = "PlHome_Short_Sleeve_Badge_Left_Pos"
        DataColumn2808.DataType = GetType(Short)
        '
        'DataColumn2809
        '
        DataColumn2809.ColumnName = "PlHome_Long_Sleeve_Badge_Right_Pos"
        DataColumn2809.DataType = GetType(Short)
        '
        'DataColumn2810
        '
        DataColumn2810.ColumnName = "PlHome_Short_Sleeve_Badge_Right_Pos"
        DataColumn2810.DataType = GetType(Short)
        '
        'DataColumn2811
        '
        DataColumn2811.ColumnName = "GKAway_Long_Sleeve_Badge_Left_Pos"
        DataColumn2811.DataType = GetType(Short)
        '
        'DataColumn2812
        '
        DataColumn2812.ColumnName = "GKAway_Short_Sleeve_Badge_Left_Pos"
        DataColumn2812.DataType = GetType(Short)
        '
        'DataColumn2813
        '
        DataColumn2813.ColumnName = "GKAway_Long_Sleeve_Badge_Right_Pos"
        DataColumn2813.DataType = GetType(Short)
        '
        'DataColumn2814
        '
        DataColumn2814.ColumnName = "GKAway_Short_Sleeve_Badge_Right_Pos"
        DataColumn2814.DataType = GetType(Short)
        '
        'DataColumn2815
        '
        DataColumn2815.ColumnName = "PlAway_Long_Sleeve_Badge_Left_Pos"
        DataColumn2815.DataType = GetType(Short)
        '
        'DataColumn2816
        '
        DataColumn2816.ColumnName = "PlAway_Short_Sleeve_Badge_Left_Pos"
        DataColumn2816.DataType = GetType(Short)
        '
        'DataColumn2817
        '
        DataColumn2817.ColumnName = "PlAway_Long_Sleeve_Badge_Right_Pos"
        DataColumn2817.DataType = GetType(Short)
        '
        'DataColumn2818
        '
        DataColumn2818.ColumnName = "PlAway_Short_Sleeve_Badge_Right_Pos"
        '
        'DataColumn2653
        '
        DataColumn2653.ColumnName = "TeamName_Arabic"
        '
        'DataColumn4045
        '
        DataColumn4045.ColumnName = "Team_Stadium_Name"
        '
        'DataColumn4046
        '
        DataColumn4046.ColumnName = "Activ_Stadium_Name"
        DataColumn4046.DataType = GetType(Boolean)
        '
        'DataColumn4047
        '
        DataColumn4047.ColumnName = "Order_Base"
        DataColumn4047.DataType = GetType(Integer)
        '
        'TableFormationTmpOF1_2012
        '
        Me.TableFormationTmpOF1_2012.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2819, Me.DataColumn2820, Me.DataColumn2821, Me.DataColumn2822, Me.DataColumn2823, Me.DataColumn2824, Me.DataColumn2825, Me.DataColumn2826, Me.DataColumn2827, Me.DataColumn2828, Me.DataColumn2829, Me.DataColumn2830, Me.DataColumn2831, Me.DataColumn2832, Me.DataColumn2833, Me.DataColumn2834, Me.DataColumn2835, Me.DataColumn2836, Me.DataColumn2837, Me.DataColumn2838, Me.DataColumn2839, Me.DataColumn2840, Me.DataColumn2841, Me.DataColumn2842, Me.DataColumn2843, Me.DataColumn2844, Me.DataColumn2845, Me.DataColumn2846, Me.DataColumn2847, Me.DataColumn2848, Me.DataColumn2849, Me.DataColumn2850, Me.DataColumn2851, Me.DataColumn2852, Me.DataColumn2853, Me.DataColumn2854, Me.DataColumn2855, Me.DataColumn2856, Me.DataColumn2857, Me.DataColumn2858, Me.DataColumn2859, Me.DataColumn2860, Me.DataColumn2861, Me.DataColumn2862, Me.DataColumn2863, Me.DataColumn2864, Me.DataColumn2865, Me.DataColumn2866, Me.DataColumn2867, Me.DataColumn2868, Me.DataColumn2869, Me.DataColumn2870, Me.DataColumn2871, Me.DataColumn2872, Me.DataColumn2873, Me.DataColumn2874, Me.DataColumn2875, Me.DataColumn2876, Me.DataColumn2877, Me.DataColumn2878, Me.DataColumn3096, Me.DataColumn3097})
        Me.TableFormationTmpOF1_2012.TableName = "TableFormationTmpOF1_2012"
        '
        'DataColumn2819
        '
        DataColumn2819.ColumnName = "Nom"
        '
        'DataColumn2820
        '
        DataColumn2820.ColumnName = "N°"
        DataColumn2820.DataType = GetType(Short)
        '
        'DataColumn2821
        '
        DataColumn2821.ColumnName = "IDJoueur"
        DataColumn2821.DataType = GetType(UInt32)
        '
        'DataColumn2822
        '
        DataColumn2822.ColumnName = "Index"
        DataColumn2822.DataType = GetType(Short)
        '
        'DataColumn2823
        '
        DataColumn2823.ColumnName = "IDLigne"
        DataColumn2823.DataType = GetType(Short)
        '
        'DataColumn2824
        '
        DataColumn2824.ColumnName = "PositionEnre"
        '
        'DataColumn2825
        '
        DataColumn2825.ColumnName = "PlayerPositionX"
        DataColumn2825.DataType = GetType(Short)
        '
        'DataColumn2826
        '
        DataColumn2826.ColumnName = "PlayerPositionY"
        DataColumn2826.DataType = GetType(Short)
        '
        'DataColumn2827
        '
        DataColumn2827.ColumnName = "PlayerPosition"
        DataColumn2827.DataType = GetType(Short)
        '
        'DataColumn2828
        '
        DataColumn2828.ColumnName = "AttackArrow"
        DataColumn2828.DataType = GetType(Short)
        '
        'DataColumn2829
        '
        DataColumn2829.ColumnName = "Defence"
        DataColumn2829.DataType = GetType(Short)
        '
        'DataColumn2830
        '
        DataColumn2830.ColumnName = "Marking"
        DataColumn2830.DataType = GetType(Short)
        '
        'DataColumn2831
        '
        DataColumn2831.ColumnName = "PlayerPositionXPA"
        DataColumn2831.DataType = GetType(Short)
        '
        'DataColumn2832
        '
        DataColumn2832.ColumnName = "PlayerPositionYPA"
        DataColumn2832.DataType = GetType(Short)
        '
        'DataColumn2833
        '
        DataColumn2833.ColumnName = "PlayerPositionPA"
        DataColumn2833.DataType = GetType(Short)
        '
        'DataColumn2834
        '
        DataColumn2834.ColumnName = "AttackArrowPA"
        DataColumn2834.DataType = GetType(Short)
        '
        'DataColumn2835
        '
        DataColumn2835.ColumnName = "DefencePA"
        DataColumn2835.DataType = GetType(Short)
        '
        'DataColumn2836
        '
        DataColumn2836.ColumnName = "MarkingPA"
        DataColumn2836.DataType = GetType(Short)
        '
        'DataColumn2837
        '
        DataColumn2837.ColumnName = "PlayerPositionXPB"
        DataColumn2837.DataType = GetType(Short)
        '
        'DataColumn2838
        '
        DataColumn2838.ColumnName = "PlayerPositionYPB"
        DataColumn2838.DataType = GetType(Short)
        '
        'DataColumn2839
        '
        DataColumn2839.ColumnName = "PlayerPositionPB"
        DataColumn2839.DataType = GetType(Short)
        '
        'DataColumn2840
        '
        DataColumn2840.ColumnName = "AttackArrowPB"
        DataColumn2840.DataType = GetType(Short)
        '
        'DataColumn2841
        '
        DataColumn2841.ColumnName = "DefencePB"
        DataColumn2841.DataType = GetType(Short)
        '
        'DataColumn2842
        '
        DataColumn2842.ColumnName = "MarkingPB"
        DataColumn2842.DataType = GetType(Short)
        '
        'DataColumn2843
        '
        DataColumn2843.ColumnName = "FKL"
        DataColumn2843.DataType = GetType(Short)
        '
        'DataColumn2844
        '
        DataColumn2844.ColumnName = "FKS"
        DataColumn2844.DataType = GetType(Short)
        '
        'DataColumn2845
        '
        DataColumn2845.ColumnName = "FK2"
        DataColumn2845.DataType = GetType(Short)
        '
        'DataColumn2846
        '
        DataColumn2846.ColumnName = "CKL"
        DataColumn2846.DataType = GetType(Short)
        '
        'DataColumn2847
        '
        DataColumn2847.ColumnName = "CKR"
        DataColumn2847.DataType = GetType(Short)
        '
        'DataColumn2848
        '
        DataColumn2848.ColumnName = "Pen"
        DataColumn2848.DataType = GetType(Short)
        '
        'DataColumn2849
        '
        DataColumn2849.ColumnName = "Cap"
        DataColumn2849.DataType = GetType(Short)
        '
        'DataColumn2850
        '
        DataColumn2850.ColumnName = "GamePlanB"
        DataColumn2850.DataType = GetType(Short)
        '
        'DataColumn2851
        '
        DataColumn2851.ColumnName = "GamePlanA"
        DataColumn2851.DataType = GetType(Short)
        '
        'DataColumn2852
        '
        DataColumn2852.ColumnName = "GamePlanX"
        DataColumn2852.DataType = GetType(Short)
        '
        'DataColumn2853
        '
        DataColumn2853.ColumnName = "GamePlanY"
        DataColumn2853.DataType = GetType(Short)
        '
        'DataColumn2854
        '
        DataColumn2854.ColumnName = "JoueurMontantAttaque"
        DataColumn2854.DataType = GetType(Short)
        '
        'DataColumn2855
        '
        DataColumn2855.ColumnName = "ModifierPlanJeu"
        DataColumn2855.DataType = GetType(Short)
        '
        'DataColumn2856
        '
        DataColumn2856.ColumnName = "ChgtAD"
        DataColumn2856.DataType = GetType(Short)
        '
        'DataColumn2857
        '
        DataColumn2857.ColumnName = "LigneArriereN"
        DataColumn2857.DataType = GetType(Short)
        '
        'DataColumn2858
        '
        DataColumn2858.ColumnName = "HorsJeuN"
        DataColumn2858.DataType = GetType(Short)
        '
        'DataColumn2859
        '
        DataColumn2859.ColumnName = "LigneArriereA"
        DataColumn2859.DataType = GetType(Short)
        '
        'DataColumn2860
        '
        DataColumn2860.ColumnName = "HorsJeuA"
        DataColumn2860.DataType = GetType(Short)
        '
        'DataColumn2861
        '
        DataColumn2861.ColumnName = "LigneArriereB"
        DataColumn2861.DataType = GetType(Short)
        '
        'DataColumn2862
        '
        DataColumn2862.ColumnName = "HorsJeuB"
        DataColumn2862.DataType = GetType(Short)
        '
        'DataColumn2863
        '
        DataColumn2863.ColumnName = "OverlapCB"
        DataColumn2863.DataType = GetType(Short)
        '
        'DataColumn2864
        '
        DataColumn2864.ColumnName = "JoueurMontantAttaque2"
        DataColumn2864.DataType = GetType(Short)
        '
        'DataColumn2865
        '
        DataColumn2865.ColumnName = "JoueurMontantAttaque3"
        DataColumn2865.DataType = GetType(Short)
        '
        'DataColumn2866
        '
        DataColumn2866.ColumnName = "GK"
        '
        'DataColumn2867
        '
        DataColumn2867.ColumnName = "SW"
        '
        'DataColumn2868
        '
        DataColumn2868.ColumnName = "CB"
        '
        'DataColumn2869
        '
        DataColumn2869.ColumnName = "LB"
        '
        'DataColumn2870
        '
        DataColumn2870.ColumnName = "DMF"
        '
        'DataColumn2871
        '
        DataColumn2871.ColumnName = "RB"
        '
        'DataColumn2872
        '
        DataColumn2872.ColumnName = "CMF"
        '
        'DataColumn2873
        '
        DataColumn2873.ColumnName = "LMF"
        '
        'DataColumn2874
        '
        DataColumn2874.ColumnName = "AMF"
        '
        'DataColumn2875
        '
        DataColumn2875.ColumnName = "LWF"
        '
        'DataColumn2876
        '
        DataColumn2876.ColumnName = "SS"
        '
        'DataColumn2877
        '
        DataColumn2877.ColumnName = "CF"
        '
        'DataColumn2878
        '
        DataColumn2878.ColumnName = "PlayerOrder"
        DataColumn2878.DataType = GetType(Short)
        '
        'DataColumn3096
        '
        DataColumn3096.ColumnName = "RWF"
        '
        'DataColumn3097
        '
        DataColumn3097.ColumnName = "RMF"
        '
        'TableFormationTmp_OF2_2012
        '
        Me.TableFormationTmp_OF2_2012.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2879, Me.DataColumn2880, Me.DataColumn2881, Me.DataColumn2882, Me.DataColumn2883, Me.DataColumn2884, Me.DataColumn2885, Me.DataColumn2886, Me.DataColumn2887, Me.DataColumn2888, Me.DataColumn2889, Me.DataColumn2890, Me.DataColumn2891, Me.DataColumn2892, Me.DataColumn2893, Me.DataColumn2894, Me.DataColumn2895, Me.DataColumn2896, Me.DataColumn2897, Me.DataColumn2898, Me.DataColumn2899, Me.DataColumn2900, Me.DataColumn2901, Me.DataColumn2902, Me.DataColumn2903, Me.DataColumn2904, Me.DataColumn2905, Me.DataColumn2906, Me.DataColumn2907, Me.DataColumn2908, Me.DataColumn2909, Me.DataColumn2910, Me.DataColumn2911, Me.DataColumn2912, Me.DataColumn2913, Me.DataColumn2914, Me.DataColumn2915, Me.DataColumn2916, Me.DataColumn2917, Me.DataColumn2918, Me.DataColumn2919, Me.DataColumn2920, Me.DataColumn2921, Me.DataColumn2922, Me.DataColumn2923, Me.DataColumn2924, Me.DataColumn2925, Me.DataColumn2926, Me.DataColumn2927, Me.DataColumn2928, Me.DataColumn2929, Me.DataColumn2930, Me.DataColumn2931, Me.DataColumn2932, Me.DataColumn2933, Me.DataColumn2934, Me.DataColumn2935, Me.DataColumn2936, Me.DataColumn2937, Me.DataColumn2938, Me.DataColumn3098, Me.DataColumn3099})
        Me.TableFormationTmp_OF2_2012.TableName = "TableFormationTmp_OF2_2012"
        '
        'DataColumn2879
        '
        DataColumn2879.ColumnName = "Nom"
        '
        'DataColumn2880
        '
        DataColumn2880.ColumnName = "N°"
        DataColumn2880.DataType = GetType(Short)
        '
        'DataColumn2881
        '
        DataColumn2881.ColumnName = "IDJoueur"
        DataColumn2881.DataType = GetType(UInt32)
        '
        'DataColumn2882
        '
        DataColumn2882.ColumnName = "Index"
        DataColumn2882.DataType = GetType(Short)
        '
        'DataColumn2883
        '
        DataColumn2883.ColumnName = "IDLigne"
        DataColumn2883.DataType = GetType(Short)
        '
        'DataColumn2884
        '
        DataColumn2884.ColumnName = "PositionEnre"
        '
        'DataColumn2885
        '
        DataColumn2885.ColumnName = "PlayerPositionX"
        DataColumn2885.DataType = GetType(Short)
        '
        'DataColumn2886
        '
        DataColumn2886.ColumnName = "PlayerPositionY"
        DataColumn2886.DataType = GetType(Short)
        '
        'DataColumn2887
        '
        DataColumn2887.ColumnName = "PlayerPosition"
        DataColumn2887.DataType = GetType(Short)
        '
        'DataColumn2888
        '
        DataColumn2888.ColumnName = "AttackArrow"
        DataColumn2888.DataType = GetType(Short)
        '
        'DataColumn2889
        '
        DataColumn2889.ColumnName = "Defence"
        DataColumn2889.DataType = GetType(Short)
        '
        'DataColumn2890
        '
        DataColumn2890.ColumnName = "Marking"
        DataColumn2890.DataType = GetType(Short)
        '
        'DataColumn2891
        '
        DataColumn2891.ColumnName = "PlayerPositionXPA"
        DataColumn2891.DataType = GetType(Short)
        '
        'DataColumn2892
        '
        DataColumn2892.ColumnName = "PlayerPositionYPA"
        DataColumn2892.DataType = GetType(Short)
        '
        'DataColumn2893
        '
        DataColumn2893.ColumnName = "PlayerPositionPA"
        DataColumn2893.DataType = GetType(Short)
        '
        'DataColumn2894
        '
        DataColumn2894.ColumnName = "AttackArrowPA"
        DataColumn2894.DataType = GetType(Short)
        '
        'DataColumn2895
        '
        DataColumn2895.ColumnName = "DefencePA"
        DataColumn2895.DataType = GetType(Short)
        '
        'DataColumn2896
        '
        DataColumn2896.ColumnName = "MarkingPA"
        DataColumn2896.DataType = GetType(Short)
        '
        'DataColumn2897
        '
        DataColumn2897.ColumnName = "PlayerPositionXPB"
        DataColumn2897.DataType = GetType(Short)
        '
        'DataColumn2898
        '
        DataColumn2898.ColumnName = "PlayerPositionYPB"
        DataColumn2898.DataType = GetType(Short)
        '
        'DataColumn2899
        '
        DataColumn2899.ColumnName = "PlayerPositionPB"
        DataColumn2899.DataType = GetType(Short)
        '
        'DataColumn2900
        '
        DataColumn2900.ColumnName = "AttackArrowPB"
        DataColumn2900.DataType = GetType(Short)
        '
        'DataColumn2901
        '
        DataColumn2901.ColumnName = "DefencePB"
        DataColumn2901.DataType = GetType(Short)
        '
        'DataColumn2902
        '
        DataColumn2902.ColumnName = "MarkingPB"
        DataColumn2902.DataType = GetType(Short)
        '
        'DataColumn2903
        '
        DataColumn2903.ColumnName = "FKL"
        DataColumn2903.DataType = GetType(Short)
        '
        'DataColumn2904
        '
        DataColumn2904.ColumnName = "FKS"
        DataColumn2904.DataType = GetType(Short)
        '
        'DataColumn2905
        '
        DataColumn2905.ColumnName = "FK2"
        DataColumn2905.DataType = GetType(Short)
        '
        'DataColumn2906
        '
        DataColumn2906.ColumnName = "CKL"
        DataColumn2906.DataType = GetType(Short)
        '
        'DataColumn2907
        '
        DataColumn2907.ColumnName = "CKR"
        DataColumn2907.DataType = GetType(Short)
        '
        'DataColumn2908
        '
        DataColumn2908.ColumnName = "Pen"
        DataColumn2908.DataType = GetType(Short)
        '
        'DataColumn2909
        '
        DataColumn2909.ColumnName = "Cap"
        DataColumn2909.DataType = GetType(Short)
        '
        'DataColumn2910
        '
        DataColumn2910.ColumnName = "GamePlanB"
        DataColumn2910.DataType = GetType(Short)
        '
        'DataColumn2911
        '
        DataColumn2911.ColumnName = "GamePlanA"
        DataColumn2911.DataType = GetType(Short)
        '
        'DataColumn2912
        '
        DataColumn2912.ColumnName = "GamePlanX"
        DataColumn2912.DataType = GetType(Short)
        '
        'DataColumn2913
        '
        DataColumn2913.ColumnName = "GamePlanY"
        DataColumn2913.DataType = GetType(Short)
        '
        'DataColumn2914
        '
        DataColumn2914.ColumnName = "JoueurMontantAttaque"
        DataColumn2914.DataType = GetType(Short)
        '
        'DataColumn2915
        '
        DataColumn2915.ColumnName = "ModifierPlanJeu"
        DataColumn2915.DataType = GetType(Short)
        '
        'DataColumn2916
        '
        DataColumn2916.ColumnName = "ChgtAD"
        DataColumn2916.DataType = GetType(Short)
        '
        'DataColumn2917
        '
        DataColumn2917.ColumnName = "LigneArriereN"
        DataColumn2917.DataType = GetType(Short)
        '
        'DataColumn2918
        '
        DataColumn2918.ColumnName = "HorsJeuN"
        DataColumn2918.DataType = GetType(Short)
        '
        'DataColumn2919
        '
        DataColumn2919.ColumnName = "LigneArriereA"
        DataColumn2919.DataType = GetType(Short)
        '
        'DataColumn2920
        '
        DataColumn2920.ColumnName = "HorsJeuA"
        DataColumn2920.DataType = GetType(Short)
        '
        'DataColumn2921
        '
        DataColumn2921.ColumnName = "LigneArriereB"
        DataColumn2921.DataType = GetType(Short)
        '
        'DataColumn2922
        '
        DataColumn2922.ColumnName = "HorsJeuB"
        DataColumn2922.DataType = GetType(Short)
        '
        'DataColumn2923
        '
        DataColumn2923.ColumnName = "OverlapCB"
        DataColumn2923.DataType = GetType(Short)
        '
        'DataColumn2924
        '
        DataColumn2924.ColumnName = "JoueurMontantAttaque2"
        DataColumn2924.DataType = GetType(Short)
        '
        'DataColumn2925
        '
        DataColumn2925.ColumnName = "JoueurMontantAttaque3"
        DataColumn2925.DataType = GetType(Short)
        '
        'DataColumn2926
        '
        DataColumn2926.ColumnName = "GK"
        '
        'DataColumn2927
        '
        DataColumn2927.ColumnName = "SW"
        '
        'DataColumn2928
        '
        DataColumn2928.ColumnName = "CB"
        '
        'DataColumn2929
        '
        DataColumn2929.ColumnName = "LB"
        '
        'DataColumn2930
        '
        DataColumn2930.ColumnName = "DMF"
        '
        'DataColumn2931
        '
        DataColumn2931.ColumnName = "RB"
        '
        'DataColumn2932
        '
        DataColumn2932.ColumnName = "CMF"
        '
        'DataColumn2933
        '
        DataColumn2933.ColumnName = "LMF"
        '
        'DataColumn2934
        '
        DataColumn2934.ColumnName = "AMF"
        '
        'DataColumn2935
        '
        DataColumn2935.ColumnName = "LWF"
        '
        'DataColumn2936
        '
        DataColumn2936.ColumnName = "SS"
        '
        'DataColumn2937
        '
        DataColumn2937.ColumnName = "CF"
        '
        'DataColumn2938
        '
        DataColumn2938.ColumnName = "PlayerOrder"
        DataColumn2938.DataType = GetType(Short)
        '
        'DataColumn3098
        '
        DataColumn3098.ColumnName = "RWF"
        '
        'DataColumn3099
        '
        DataColumn3099.ColumnName = "RMF"
        '
        'TableFormationListPlayer_2012_OF2
        '
        Me.TableFormationListPlayer_2012_OF2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2939, Me.DataColumn2940, Me.DataColumn2941, Me.DataColumn2942})
        Me.TableFormationListPlayer_2012_OF2.TableName = "TableFormationListPlayer_2012_OF2"
        '
        'DataColumn2939
        '
        DataColumn2939.ColumnName = "IDJoueur"
        DataColumn2939.DataType = GetType(UInt32)
        '
        'DataColumn2940
        '
        DataColumn2940.ColumnName = "Index"
        DataColumn2940.DataType = GetType(Integer)
        '
        'DataColumn2941
        '
        DataColumn2941.ColumnName = "IDLigne"
        DataColumn2941.DataType = GetType(Short)
        '
        'DataColumn2942
        '
        DataColumn2942.ColumnName = "N°"
        DataColumn2942.DataType = GetType(Integer)
        '
        'Table_Nationalites_2012_OF2
        '
        Me.Table_Nationalites_2012_OF2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2943, Me.DataColumn2944, Me.DataColumn2945, Me.DataColumn2946, Me.DataColumn2947, Me.DataColumn2948, Me.DataColumn3034, Me.DataColumn3035, Me.DataColumn3036, Me.DataColumn3037, Me.DataColumn3038, Me.DataColumn3039, Me.DataColumn3040, Me.DataColumn3041, Me.DataColumn3042, Me.DataColumn3043, Me.DataColumn3044, Me.DataColumn3045, Me.DataColumn3046, Me.DataColumn3047, Me.DataColumn3048, Me.DataColumn3049, Me.DataColumn3050, Me.DataColumn3051})
        Me.Table_Nationalites_2012_OF2.Constraints.AddRange(New System.Data.Constraint() {New System.Data.UniqueConstraint("Constraint1", New String() {"ID"}, True)})
        Me.Table_Nationalites_2012_OF2.PrimaryKey = New System.Data.DataColumn() {Me.DataColumn2943}
        Me.Table_Nationalites_2012_OF2.TableName = "Table_Nationalites_2012_OF2"
        '
        'DataColumn2943
        '
        DataColumn2943.AllowDBNull = False
        DataColumn2943.ColumnName = "ID"
        DataColumn2943.DataType = GetType(UInt16)
        '
        'DataColumn2944
        '
        DataColumn2944.ColumnName = "Name_English"
        '
        'DataColumn2945
        '
        DataColumn2945.ColumnName = "Name_French"
        '
        'DataColumn2946
        '
        DataColumn2946.ColumnName = "Nationalite_PSD"
        '
        'DataColumn2947
        '
        DataColumn2947.ColumnName = "Flag_PSD"
        '
        'DataColumn2948
        '
        DataColumn2948.ColumnName = "Index"
        DataColumn2948.DataType = GetType(Short)
        '
        'DataColumn3034
        '
        DataColumn3034.ColumnName = "Name_Italian"
        '
        'DataColumn3035
        '
        DataColumn3035.ColumnName = "Name_Spanish"
        '
        'DataColumn3036
        '
        DataColumn3036.ColumnName = "Name_Japanese"
        '
        'DataColumn3037
        '
        DataColumn3037.ColumnName = "Name_Korean"
        '
        'DataColumn3038
        '
        DataColumn3038.ColumnName = "Name_Chinese"
        '
        'DataColumn3039
        '
        DataColumn3039.ColumnName = "Name_USA"
        '
        'DataColumn3040
        '
        DataColumn3040.ColumnName = "Name_Polish"
        '
        'DataColumn3041
        '
        DataColumn3041.ColumnName = "Name_Portugues"
        '
        'DataColumn3042
        '
        DataColumn3042.ColumnName = "Name_Mexican"
        '
        'DataColumn3043
        '
        DataColumn3043.ColumnName = "Name_Russian"
        '
        'DataColumn3044
        '
        DataColumn3044.ColumnName = "Name_Greek"
        '
        'DataColumn3045
        '
        DataColumn3045.ColumnName = "Name_Swedish"
        '
        'DataColumn3046
        '
        DataColumn3046.ColumnName = "Name_Dutch"
        '
        'DataColumn3047
        '
        DataColumn3047.ColumnName = "Name_Brasilian"
        '
        'DataColumn3048
        '
        DataColumn3048.ColumnName = "Name_Turkish"
        '
        'DataColumn3049
        '
        DataColumn3049.ColumnName = "Name_Unk"
        '
        'DataColumn3050
        '
        DataColumn3050.ColumnName = "Name_Arabic"
        '
        'DataColumn3051
        '
        DataColumn3051.ColumnName = "Name_German"
        '
        'Table_Chants_2012_OF2
        '
        Me.Table_Chants_2012_OF2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2949, Me.DataColumn2950, Me.DataColumn2951, Me.DataColumn2952, Me.DataColumn2953})
        Me.Table_Chants_2012_OF2.TableName = "Table_Chants_2012_OF2"
        '
        'DataColumn2949
        '
        DataColumn2949.ColumnName = "ID"
        '
        'DataColumn2950
        '
        DataColumn2950.ColumnName = "Slot"
        '
        'DataColumn2951
        '
        DataColumn2951.ColumnName = "DefaultTeam"
        '
        'DataColumn2952
        '
        DataColumn2952.ColumnName = "Pattern_Slot"
        '
        'DataColumn2953
        '
        DataColumn2953.ColumnName = "Pattern_Teams"
        '
        'Table_Logos_2012_OF2
        '
        Me.Table_Logos_2012_OF2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2954, Me.DataColumn2955, Me.DataColumn3092})
        Me.Table_Logos_2012_OF2.TableName = "Table_Logos_2012_OF2"
        '
        'DataColumn2954
        '
        DataColumn2954.ColumnName = "ID"
        DataColumn2954.DataType = GetType(Integer)
        '
        'DataColumn2955
        '
        DataColumn2955.ColumnName = "Slot"
        DataColumn2955.DataType = GetType(Short)
        '
        'DataColumn3092
        '
        DataColumn3092.ColumnName = "Index"
        DataColumn3092.DataType = GetType(Integer)
        '
        'Table_ID_Teams_2012_OF2
        '
        Me.Table_ID_Teams_2012_OF2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2961, Me.DataColumn2962, Me.DataColumn3093, Me.DataColumn3094, Me.DataColumn3095})
        Me.Table_ID_Teams_2012_OF2.TableName = "Table_ID_Teams_2012_OF2"
        '
        'DataColumn2961
        '
        DataColumn2961.ColumnName = "ID"
        DataColumn2961.DataType = GetType(Integer)
        '
        'DataColumn2962
        '
        DataColumn2962.ColumnName = "Name"
        '
        'DataColumn3093
        '
        DataColumn3093.ColumnName = "Index_Team"
        DataColumn3093.DataType = GetType(Integer)
        '
        'DataColumn3094
        '
        DataColumn3094.ColumnName = "Real_Name"
        '
        'DataColumn3095
        '
        DataColumn3095.ColumnName = "Index"
        DataColumn3095.DataType = GetType(Integer)
        '
        'Table_Callnames_2012_OF2
        '
        Me.Table_Callnames_2012_OF2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2964, Me.DataColumn2965, Me.DataColumn2966, Me.DataColumn2967, Me.DataColumn2968, Me.DataColumn2969, Me.DataColumn2970, Me.DataColumn2971, Me.DataColumn3086})
        Me.Table_Callnames_2012_OF2.TableName = "Table_Callnames_2012_OF2"
        '
        'DataColumn2964
        '
        DataColumn2964.ColumnName = "Callname"
        '
        'DataColumn2965
        '
        DataColumn2965.ColumnName = "Slot1"
        DataColumn2965.DataType = GetType(UInt32)
        '
        'DataColumn2966
        '
        DataColumn2966.ColumnName = "Slot2"
        DataColumn2966.DataType = GetType(UInt32)
        '
        'DataColumn2967
        '
        DataColumn2967.ColumnName = "Slot3"
        DataColumn2967.DataType = GetType(UInt32)
        '
        'DataColumn2968
        '
        DataColumn2968.ColumnName = "Slot4"
        DataColumn2968.DataType = GetType(UInt32)
        '
        'DataColumn2969
        '
        DataColumn2969.ColumnName = "Slot5"
        DataColumn2969.DataType = GetType(UInt32)
        '
        'DataColumn2970
        '
        DataColumn2970.ColumnName = "Slot6"
        DataColumn2970.DataType = GetType(UInt32)
        '
        'DataColumn2971
        '
        DataColumn2971.ColumnName = "ID"
        DataColumn2971.DataType = GetType(UInt32)
        '
        'DataColumn3086
        '
        DataColumn3086.ColumnName = "Index"
        DataColumn3086.DataType = GetType(Short)
        '
        'Table_Kits_2012_OF2
        '
        Me.Table_Kits_2012_OF2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn3012, Me.DataColumn3013, Me.DataColumn3014, Me.DataColumn3091})
        Me.Table_Kits_2012_OF2.TableName = "Table_Kits_2012_OF2"
        '
        'DataColumn3012
        '
        DataColumn3012.ColumnName = "ID"
        DataColumn3012.DataType = GetType(UInt32)
        '
        'DataColumn3013
        '
        DataColumn3013.ColumnName = "Slot"
        '
        'DataColumn3014
        '
        DataColumn3014.ColumnName = "Team"
        '
        'DataColumn3091
        '
        DataColumn3091.ColumnName = "Index"
        DataColumn3091.DataType = GetType(Short)
        '
        'Table_Teams_Manager_2012_OF2
        '
        Me.Table_Teams_Manager_2012_OF2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn3015, Me.DataColumn3016, Me.DataColumn3017, Me.DataColumn3018, Me.DataColumn3019, Me.DataColumn3020, Me.DataColumn3021})
        Me.Table_Teams_Manager_2012_OF2.TableName = "Table_Teams_Manager_2012_OF2"
        '
        'DataColumn3015
        '
        DataColumn3015.ColumnName = "ID"
        DataColumn3015.DataType = GetType(UInt16)
        '
        'DataColumn3016
        '
        DataColumn3016.ColumnName = "Team"
        '
        'DataColumn3017
        '
        DataColumn3017.ColumnName = "Country"
        DataColumn3017.DataType = GetType(UInt32)
        '
        'DataColumn3018
        '
        DataColumn3018.ColumnName = "Continent"
        DataColumn3018.DataType = GetType(UInt16)
        '
        'DataColumn3019
        '
        DataColumn3019.ColumnName = "License"
        DataColumn3019.DataType = GetType(UInt16)
        '
        'DataColumn3020
        '
        DataColumn3020.ColumnName = "Rank"
        DataColumn3020.DataType = GetType(UInt16)
        '
        'DataColumn3021
        '
        DataColumn3021.ColumnName = "Index"
        DataColumn3021.DataType = GetType(UInt32)
        '
        'Table_Teams_Location_2012_OF2
        '
        Me.Table_Teams_Location_2012_OF2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn3022, Me.DataColumn3023, Me.DataColumn3024, Me.DataColumn3025, Me.DataColumn3026, Me.DataColumn3027, Me.DataColumn3028})
        Me.Table_Teams_Location_2012_OF2.TableName = "Table_Teams_Location_2012_OF2"
        '
        'DataColumn3022
        '
        DataColumn3022.ColumnName = "ID_Team"
        DataColumn3022.DataType = GetType(UInt16)
        '
        'DataColumn3023
        '
        DataColumn3023.ColumnName = "Map_Texture"
        DataColumn3023.DataType = GetType(Short)
        '
        'DataColumn3024
        '
        DataColumn3024.ColumnName = "Position_X"
        DataColumn3024.DataType = GetType(UInt16)
        '
        'DataColumn3025
        '
        DataColumn3025.ColumnName = "Position_Y"
        DataColumn3025.DataType = GetType(UInt16)
        '
        'DataColumn3026
        '
        DataColumn3026.ColumnName = "Position_X_After"
        DataColumn3026.DataType = GetType(UInt16)
        '
        'DataColumn3027
        '
        DataColumn3027.ColumnName = "Position_Y_After"
        DataColumn3027.DataType = GetType(UInt16)
        '
        'DataColumn3028
        '
        DataColumn3028.ColumnName = "Index"
        DataColumn3028.DataType = GetType(Short)
        '
        'Table_Teams_DB_Datas_2012_OF2
        '
        Me.Table_Teams_DB_Datas_2012_OF2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn3029, Me.DataColumn3030, Me.DataColumn3031})
        Me.Table_Teams_DB_Datas_2012_OF2.TableName = "Table_Teams_DB_Datas_2012_OF2"
        '
        'DataColumn3029
        '
        DataColumn3029.ColumnName = "Block"
        DataColumn3029.DataType = GetType(Short)
        '
        'DataColumn3030
        '
        DataColumn3030.ColumnName = "Offset"
        DataColumn3030.DataType = GetType(UInt32)
        '
        'DataColumn3031
        '
        DataColumn3031.ColumnName = "Lenght"
        DataColumn3031.DataType = GetType(UInt32)
        '
        'Table_Leagues_Structure_2012_OF2
        '
        Me.Table_Leagues_Structure_2012_OF2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn3032, Me.DataColumn3033})
        Me.Table_Leagues_Structure_2012_OF2.TableName = "Table_Leagues_Structure_2012_OF2"
        '
        'DataColumn3032
        '
        DataColumn3032.ColumnName = "ID"
        DataColumn3032.DataType = GetType(Short)
        '
        'DataColumn3033
        '
        DataColumn3033.ColumnName = "Name"
        '
        'Table_Formations_2012_OF2
        '
        Me.Table_Formations_2012_OF2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn3087, Me.DataColumn3088, Me.DataColumn3433, Me.DataColumn3434, Me.DataColumn3435, Me.DataColumn3436, Me.DataColumn3437, Me.DataColumn3438, Me.DataColumn3439, Me.DataColumn3440, Me.DataColumn3441, Me.DataColumn4012, Me.DataColumn4013, Me.DataColumn4014, Me.DataColumn4015, Me.DataColumn4016, Me.DataColumn4017, Me.DataColumn4018, Me.DataColumn4019, Me.DataColumn4020, Me.DataColumn4021, Me.DataColumn4022, Me.DataColumn4023})
        Me.Table_Formations_2012_OF2.TableName = "Table_Formations_2012_OF2"
        '
        'DataColumn3087
        '
        DataColumn3087.ColumnName = "Index"
        DataColumn3087.DataType = GetType(Integer)
        '
        'DataColumn3088
        '
        DataColumn3088.ColumnName = "ID"
        DataColumn3088.DataType = GetType(UInt32)
        '
        'DataColumn3433
        '
        DataColumn3433.ColumnName = "TeamName1"
        '
        'DataColumn3434
        '
        DataColumn3434.ColumnName = "TeamName_French"
        '
        'DataColumn3435
        '
        DataColumn3435.ColumnName = "TeamName_German"
        '
        'DataColumn3436
        '
        DataColumn3436.ColumnName = "TeamName_Italian"
        '
        'DataColumn3437
        '
        DataColumn3437.ColumnName = "TeamName_Spanish"
        '
        'DataColumn3438
        '
        DataColumn3438.ColumnName = "TeamName_Japanese"
        '
        'DataColumn3439
        '
        DataColumn3439.ColumnName = "TeamName_Korean"
        '
        'DataColumn3440
        '
        DataColumn3440.ColumnName = "TeamName_Chinese"
        '
        'DataColumn3441
        '
        DataColumn3441.ColumnName = "TeamName_USA"
        '
        'DataColumn4012
        '
        DataColumn4012.ColumnName = "TeamName_Polish"
        '
        'DataColumn4013
        '
        DataColumn4013.ColumnName = "TeamName_Portugues"
        '
        'DataColumn4014
        '
        DataColumn4014.ColumnName = "TeamName_Mexican"
        '
        'DataColumn4015
        '
        DataColumn4015.ColumnName = "TeamName_Russian"
        '
        'DataColumn4016
        '
        DataColumn4016.ColumnName = "TeamName_Greek"
        '
        'DataColumn4017
        '
        DataColumn4017.ColumnName = "TeamName_Swedish"
        '
        'DataColumn4018
        '
        DataColumn4018.ColumnName = "TeamName_Dutch"
        '
        'DataColumn4019
        '
        DataColumn4019.ColumnName = "TeamName_Brasilian"
        '
        'DataColumn4020
        '
        DataColumn4020.ColumnName = "TeamName_Turkish"
        '
        'DataColumn4021
        '
        DataColumn4021.ColumnName = "TeamName_Unk"
        '
        'DataColumn4022
        '
        DataColumn4022.ColumnName = "TeamName_Arabic"
        '
        'DataColumn4023
        '
        DataColumn4023.ColumnName = "TeamAbrev"
        '
        'Table_Rosters_2012_OF2
        '
        Me.Table_Rosters_2012_OF2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn3089, Me.DataColumn3090})
        Me.Table_Rosters_2012_OF2.TableName = "Table_Rosters_2012_OF2"
        '
        'DataColumn3089
        '
        DataColumn3089.ColumnName = "Index"
        DataColumn3089.DataType = GetType(Integer)
        '
        'DataColumn3090
        '
        DataColumn3090.ColumnName = "ID"
        DataColumn3090.DataType = GetType(UInt32)
        '
        'DataSet_OF_2008
        '
        Me.DataSet_OF_2008.DataSetName = "NewDataSet"
        Me.DataSet_OF_2008.Tables.AddRange(New System.Data.DataTable() {Me.Table_Players_2008, Me.Table_Teams_2008, Me.TableFormationTmp_2008, Me.TableFormationListPlayer_2008, Me.TableNationalite_2008})
        '
        'Table_Players_2008
        '
        Me.Table_Players_2008.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn3113, Me.DataColumn3114, Me.DataColumn3115, Me.DataColumn3116, Me.DataColumn3117, Me.DataColumn3118, Me.DataColumn3119, Me.DataColumn3120, Me.DataColumn3121, Me.DataColumn3122, Me.DataColumn3123, Me.DataColumn3124, Me.DataColumn3125, Me.DataColumn3126, Me.DataColumn3127, Me.DataColumn3128, Me.DataColumn3129, Me.DataColumn3130, Me.DataColumn3131, Me.DataColumn3132, Me.DataColumn3133, Me.DataColumn3134, Me.DataColumn3135, Me.DataColumn3136, Me.DataColumn3137, Me.DataColumn3138, Me.DataColumn3139, Me.DataColumn3140, Me.DataColumn3141, Me.DataColumn3142, Me.DataColumn3143, Me.DataColumn3144, Me.DataColumn3145, Me.DataColumn3146, Me.DataColumn3147, Me.DataColumn3148, Me.DataColumn3149, Me.DataColumn3150, Me.DataColumn3151, Me.DataColumn3152, Me.DataColumn3153, Me.DataColumn3154, Me.DataColumn3155, Me.DataColumn3156, Me.DataColumn3157, Me.DataColumn3158, Me.DataColumn3159, Me.DataColumn3160, Me.DataColumn3161, Me.DataColumn3162, Me.DataColumn3163, Me.DataColumn3164, Me.DataColumn3165, Me.DataColumn3166, Me.DataColumn3167, Me.DataColumn3168, Me.DataColumn3169, Me.DataColumn3170, Me.DataColumn3171, Me.DataColumn3172, Me.DataColumn3173, Me.DataColumn3174, Me.DataColumn3175, Me.DataColumn3176, Me.DataColumn3177, Me.DataColumn3178, Me.DataColumn3179, Me.DataColumn3180, Me.DataColumn3181, Me.DataColumn3182, Me.DataColumn3183, Me.DataColumn3184, Me.DataColumn3185, Me.DataColumn3186, Me.DataColumn3187, Me.DataColumn3188, Me.DataColumn3189, Me.DataColumn3190, Me.DataColumn3191, Me.DataColumn3192, Me.DataColumn3193, Me.DataColumn3194, Me.DataColumn3195, Me.DataColumn3196, Me.DataColumn3197, Me.DataColumn3198, Me.DataColumn3199, Me.DataColumn3200, Me.DataColumn3201, Me.DataColumn3202, Me.DataColumn3203, Me.DataColumn3204, Me.DataColumn3205, Me.DataColumn3206, Me.DataColumn3207, Me.DataColumn3208, Me.DataColumn3209, Me.DataColumn3210, Me.DataColumn3211, Me.DataColumn3212, Me.DataColumn3213, Me.DataColumn3214, Me.DataColumn3215, Me.DataColumn3216, Me.DataColumn3217, Me.DataColumn3218, Me.DataColumn3219, Me.DataColumn3220, Me.DataColumn3221, Me.DataColumn3222, Me.DataColumn3223, Me.DataColumn3224, Me.DataColumn3225, Me.DataColumn3226, Me.DataColumn3227, Me.DataColumn3228, Me.DataColumn3229, Me.DataColumn3230, Me.DataColumn3231, Me.DataColumn3232, Me.DataColumn3233, Me.DataColumn3234, Me.DataColumn3235, Me.DataColumn3236, Me.DataColumn3237, Me.DataColumn3238, Me.DataColumn3239, Me.DataColumn3240, Me.DataColumn3241, Me.DataColumn3242, Me.DataColumn3243, Me.DataColumn3244, Me.DataColumn3245, Me.DataColumn3246, Me.DataColumn3247})
        Me.Table_Players_2008.TableName = "Table_Players_2008"
        '
        'DataColumn3113
        '
        DataColumn3113.ColumnName = "Index"
        DataColumn3113.DataType = GetType(Integer)
        '
        'DataColumn3114
        '
        DataColumn3114.ColumnName = "PlayerID"
        DataColumn3114.DataType = GetType(Integer)
        '
        'DataColumn3115
        '
        DataColumn3115.ColumnName = "Nom"
        '
        'DataColumn3116
        '
        DataColumn3116.ColumnName = "NomDos"
        '
        'DataColumn3117
        '
        DataColumn3117.ColumnName = "Commentaire"
        '
        'DataColumn3118
        '
        DataColumn3118.ColumnName = "EspacementLettre"
        DataColumn3118.DataType = GetType(Integer)
        '
        'DataColumn3119
        '
        DataColumn3119.ColumnName = "Nationalite"
        '
        'DataColumn3120
        '
        DataColumn3120.ColumnName = "Age"
        DataColumn3120.DataType = GetType(Integer)
        '
        'DataColumn3121
        '
        DataColumn3121.ColumnName = "PiedFort"
        '
        'DataColumn3122
        '
        DataColumn3122.ColumnName = "Taille"
        DataColumn3122.DataType = GetType(Integer)
        '
        'DataColumn3123
        '
        DataColumn3123.ColumnName = "Poids"
        DataColumn3123.DataType = GetType(Integer)
        '
        'DataColumn3124
        '
        DataColumn3124.ColumnName = "Typedeprogression"
        DataColumn3124.DataType = GetType(Integer)
        '
        'DataColumn3125
        '
        DataColumn3125.ColumnName = "MouvDribble"
        DataColumn3125.DataType = GetType(Short)
        '
        'DataColumn3126
        '
        DataColumn3126.ColumnName = "CoupFranc"
        DataColumn3126.DataType = GetType(Short)
        '
        'DataColumn3127
        '
        DataColumn3127.ColumnName = "Degagement"
        DataColumn3127.DataType = GetType(Short)
        '
        'DataColumn3128
        '
        DataColumn3128.ColumnName = "TirauBut"
        DataColumn3128.DataType = GetType(Short)
        '
        'DataColumn3129
        '
        DataColumn3129.ColumnName = "DanseapresBut1"
        DataColumn3129.DataType = GetType(Short)
        '
        'DataColumn3130
        '
        DataColumn3130.ColumnName = "DanseapresBut2"
        DataColumn3130.DataType = GetType(Short)
        '
        'DataColumn3131
        '
        DataColumn3131.ColumnName = "Coteprefere"
        '
        'DataColumn3132
        '
        DataColumn3132.ColumnName = "Positionenregistree"
        '
        'DataColumn3133
        '
        DataColumn3133.ColumnName = "AV"
        DataColumn3133.DataType = GetType(Boolean)
        '
        'DataColumn3134
        '
        DataColumn3134.ColumnName = "SA"
        DataColumn3134.DataType = GetType(Boolean)
        '
        'DataColumn3135
        '
        DataColumn3135.ColumnName = "AI"
        DataColumn3135.DataType = GetType(Boolean)
        '
        'DataColumn3136
        '
        DataColumn3136.ColumnName = "MO"
        DataColumn3136.DataType = GetType(Boolean)
        '
        'DataColumn3137
        '
        DataColumn3137.ColumnName = "ML"
        DataColumn3137.DataType = GetType(Boolean)
        '
        'DataColumn3138
        '
        DataColumn3138.ColumnName = "MC"
        DataColumn3138.DataType = GetType(Boolean)
        '
        'DataColumn3139
        '
        DataColumn3139.ColumnName = "AL"
        DataColumn3139.DataType = GetType(Boolean)
        '
        'DataColumn3140
        '
        DataColumn3140.ColumnName = "MdF"
        DataColumn3140.DataType = GetType(Boolean)
        '
        'DataColumn3141
        '
        DataColumn3141.ColumnName = "AR"
        DataColumn3141.DataType = GetType(Boolean)
        '
        'DataColumn3142
        '
        DataColumn3142.ColumnName = "SAC"
        DataColumn3142.DataType = GetType(Boolean)
        '
        'DataColumn3143
        '
        DataColumn3143.ColumnName = "LAC"
        DataColumn3143.DataType = GetType(Boolean)
        '
        'DataColumn3144
        '
        DataColumn3144.ColumnName = "GB"
        DataColumn3144.DataType = GetType(Boolean)
        '
        'DataColumn3145
        '
        DataColumn3145.ColumnName = "Attaque"
        DataColumn3145.DataType = GetType(Integer)
        '
        'DataColumn3146
        '
        DataColumn3146.ColumnName = "Defense"
        DataColumn3146.DataType = GetType(Integer)
        '
        'DataColumn3147
        '
        DataColumn3147.ColumnName = "Equilibre"
        DataColumn3147.DataType = GetType(Integer)
        '
        'DataColumn3148
        '
        DataColumn3148.ColumnName = "ConditionPhysique"
        DataColumn3148.DataType = GetType(Integer)
        '
        'DataColumn3149
        '
        DataColumn3149.ColumnName = "Vitessemaximum"
        DataColumn3149.DataType = GetType(Integer)
        '
        'DataColumn3150
        '
        DataColumn3150.ColumnName = "Acceleration"
        DataColumn3150.DataType = GetType(Integer)
        '
        'DataColumn3151
        '
        DataColumn3151.ColumnName = "Reaction"
        DataColumn3151.DataType = GetType(Integer)
        '
        'DataColumn3152
        '
        DataColumn3152.ColumnName = "Agilite"
        DataColumn3152.DataType = GetType(Integer)
        '
        'DataColumn3153
        '
        DataColumn3153.ColumnName = "PrDribble"
        DataColumn3153.DataType = GetType(Integer)
        '
        'DataColumn3154
        '
        DataColumn3154.ColumnName = "VtDribble"
        DataColumn3154.DataType = GetType(Integer)
        '
        'DataColumn3155
        '
        DataColumn3155.ColumnName = "PrPasseCourte"
        DataColumn3155.DataType = GetType(Integer)
        '
        'DataColumn3156
        '
        DataColumn3156.ColumnName = "VtPasseCourte"
        DataColumn3156.DataType = GetType(Integer)
        '
        'DataColumn3157
        '
        DataColumn3157.ColumnName = "PrPasseLongue"
        DataColumn3157.DataType = GetType(Integer)
        '
        'DataColumn3158
        '
        DataColumn3158.ColumnName = "VtPasseLongue"
        DataColumn3158.DataType = GetType(Integer)
        '
        'DataColumn3159
        '
        DataColumn3159.ColumnName = "PrecisionTir"
        DataColumn3159.DataType = GetType(Integer)
        '
        'DataColumn3160
        '
        DataColumn3160.ColumnName = "PuissanceTir"
        DataColumn3160.DataType = GetType(Integer)
        '
        'DataColumn3161
        '
        DataColumn3161.ColumnName = "TechniqueTir"
        DataColumn3161.DataType = GetType(Integer)
        '
        'DataColumn3162
        '
        DataColumn3162.ColumnName = "PrecisionCF"
        DataColumn3162.DataType = GetType(Integer)
        '
        'DataColumn3163
        '
        DataColumn3163.ColumnName = "Effet"
        DataColumn3163.DataType = GetType(Integer)
        '
        'DataColumn3164
        '
        DataColumn3164.ColumnName = "Tete"
        DataColumn3164.DataType = GetType(Integer)
        '
        'DataColumn3165
        '
        DataColumn3165.ColumnName = "Detente"
        DataColumn3165.DataType = GetType(Integer)
        '
        'DataColumn3166
        '
        DataColumn3166.ColumnName = "Technique"
        DataColumn3166.DataType = GetType(Integer)
        '
        'DataColumn3167
        '
        DataColumn3167.ColumnName = "Agressivite"
        DataColumn3167.DataType = GetType(Integer)
        '
        'DataColumn3168
        '
        DataColumn3168.ColumnName = "Mental"
        DataColumn3168.DataType = GetType(Integer)
        '
        'DataColumn3169
        '
        DataColumn3169.ColumnName = "TechniqueGardien"
        DataColumn3169.DataType = GetType(Integer)
        '
        'DataColumn3170
        '
        DataColumn3170.ColumnName = "Jeud'Equipe"
        DataColumn3170.DataType = GetType(Integer)
        '
        'DataColumn3171
        '
        DataColumn3171.ColumnName = "Endurance"
        DataColumn3171.DataType = GetType(Integer)
        '
        'DataColumn3172
        '
        DataColumn3172.ColumnName = "PrPiedFaible"
        DataColumn3172.DataType = GetType(Integer)
        '
        'DataColumn3173
        '
        DataColumn3173.ColumnName = "FrPiedFaible"
        DataColumn3173.DataType = GetType(Integer)
        '
        'DataColumn3174
        '
        DataColumn3174.ColumnName = "FrequenceBlessure"
        '
        'DataColumn3175
        '
        DataColumn3175.ColumnName = "Dribble"
        DataColumn3175.DataType = GetType(Boolean)
        '
        'DataColumn3176
        '
        DataColumn3176.ColumnName = "Garderleballonendribble"
        DataColumn3176.DataType = GetType(Boolean)
        '
        'DataColumn3177
        '
        DataColumn3177.ColumnName = "Placement"
        DataColumn3177.DataType = GetType(Boolean)
        '
        'DataColumn3178
        '
        DataColumn3178.ColumnName = "Reflexe"
        DataColumn3178.DataType = GetType(Boolean)
        '
        'DataColumn3179
        '
        DataColumn3179.ColumnName = "Leader"
        DataColumn3179.DataType = GetType(Boolean)
        '
        'DataColumn3180
        '
        DataColumn3180.ColumnName = "Passeur"
        DataColumn3180.DataType = GetType(Boolean)
        '
        'DataColumn3181
        '
        DataColumn3181.ColumnName = "Buteur"
        DataColumn3181.DataType = GetType(Boolean)
        '
        'DataColumn3182
        '
        DataColumn3182.ColumnName = "Buteur1contre1"
        DataColumn3182.DataType = GetType(Boolean)
        '
        'DataColumn3183
        '
        DataColumn3183.ColumnName = "JoueurdePointe"
        DataColumn3183.DataType = GetType(Boolean)
        '
        'DataColumn3184
        '
        DataColumn3184.ColumnName = "Lignes"
        DataColumn3184.DataType = GetType(Boolean)
        '
        'DataColumn3185
        '
        DataColumn3185.ColumnName = "Tiraucentre"
        DataColumn3185.DataType = GetType(Boolean)
        '
        'DataColumn3186
        '
        DataColumn3186.ColumnName = "Cote"
        DataColumn3186.DataType = GetType(Boolean)
        '
        'DataColumn3187
        '
        DataColumn3187.ColumnName = "Centre"
        DataColumn3187.DataType = GetType(Boolean)
        '
        'DataColumn3188
        '
        DataColumn3188.ColumnName = "Penalty"
        DataColumn3188.DataType = GetType(Boolean)
        '
        'DataColumn3189
        '
        DataColumn3189.ColumnName = "PassesansControle"
        DataColumn3189.DataType = GetType(Boolean)
        '
        'DataColumn3190
        '
        DataColumn3190.ColumnName = "Exterieur"
        DataColumn3190.DataType = GetType(Boolean)
        '
        'DataColumn3191
        '
        DataColumn3191.ColumnName = "Marquage"
        DataColumn3191.DataType = GetType(Boolean)
        '
        'DataColumn3192
        '
        DataColumn3192.ColumnName = "TacleGlisse"
        DataColumn3192.DataType = GetType(Boolean)
        '
        'DataColumn3193
        '
        DataColumn3193.ColumnName = "Couverture"
        DataColumn3193.DataType = GetType(Boolean)
        '
        'DataColumn3194
        '
        DataColumn3194.ColumnName = "DefenseenLigne"
        DataColumn3194.DataType = GetType(Boolean)
        '
        'DataColumn3195
        '
        DataColumn3195.ColumnName = "GardiensurPenalty"
        DataColumn3195.DataType = GetType(Boolean)
        '
        'DataColumn3196
        '
        DataColumn3196.ColumnName = "Gardien1contre1"
        DataColumn3196.DataType = GetType(Boolean)
        '
        'DataColumn3197
        '
        DataColumn3197.ColumnName = "ToucheLongue"
        DataColumn3197.DataType = GetType(Boolean)
        '
        'DataColumn3198
        '
        DataColumn3198.ColumnName = "SelNat"
        DataColumn3198.DataType = GetType(Integer)
        '
        'DataColumn3199
        '
        DataColumn3199.ColumnName = "Team"
        DataColumn3199.DataType = GetType(Integer)
        '
        'DataColumn3200
        '
        DataColumn3200.ColumnName = "Other"
        DataColumn3200.DataType = GetType(Integer)
        '
        'DataColumn3201
        '
        DataColumn3201.ColumnName = "FreePlayers"
        DataColumn3201.DataType = GetType(Short)
        '
        'DataColumn3202
        '
        DataColumn3202.ColumnName = "NumeroSelNat"
        '
        'DataColumn3203
        '
        DataColumn3203.ColumnName = "NumeroClub"
        '
        'DataColumn3204
        '
        DataColumn3204.ColumnName = "Other2"
        DataColumn3204.DataType = GetType(Integer)
        '
        'DataColumn3205
        '
        DataColumn3205.ColumnName = "Boots"
        DataColumn3205.DataType = GetType(Integer)
        '
        'DataColumn3206
        '
        DataColumn3206.ColumnName = "Gloves"
        DataColumn3206.DataType = GetType(Boolean)
        '
        'DataColumn3207
        '
        DataColumn3207.ColumnName = "FaceSlot"
        DataColumn3207.DataType = GetType(Integer)
        '
        'DataColumn3208
        '
        DataColumn3208.ColumnName = "HairSlot"
        DataColumn3208.DataType = GetType(Integer)
        '
        'DataColumn3209
        '
        DataColumn3209.ColumnName = "Activation"
        '
        'DataColumn3210
        '
        DataColumn3210.ColumnName = "LinkingFace"
        DataColumn3210.DataType = GetType(Boolean)
        '
        'DataColumn3211
        '
        DataColumn3211.ColumnName = "LinkingHair"
        DataColumn3211.DataType = GetType(Boolean)
        '
        'DataColumn3212
        '
        DataColumn3212.ColumnName = "FaceMode"
        '
        'DataColumn3213
        '
        DataColumn3213.ColumnName = "CRonaldoDribble"
        DataColumn3213.DataType = GetType(Boolean)
        '
        'DataColumn3214
        '
        DataColumn3214.ColumnName = "FlipFlapDribble"
        DataColumn3214.DataType = GetType(Boolean)
        '
        'DataColumn3215
        '
        DataColumn3215.ColumnName = "PlayerType"
        '
        'DataColumn3216
        '
        DataColumn3216.ColumnName = "FBR"
        DataColumn3216.DataType = GetType(Boolean)
        '
        'DataColumn3217
        '
        DataColumn3217.ColumnName = "CFBR"
        DataColumn3217.DataType = GetType(Integer)
        '
        'DataColumn3218
        '
        DataColumn3218.ColumnName = "FBL"
        DataColumn3218.DataType = GetType(Boolean)
        '
        'DataColumn3219
        '
        DataColumn3219.ColumnName = "CFBL"
        DataColumn3219.DataType = GetType(Integer)
        '
        'DataColumn3220
        '
        DataColumn3220.ColumnName = "WBR"
        DataColumn3220.DataType = GetType(Boolean)
        '
        'DataColumn3221
        '
        DataColumn3221.ColumnName = "CWBR"
        DataColumn3221.DataType = GetType(Integer)
        '
        'DataColumn3222
        '
        DataColumn3222.ColumnName = "WBL"
        DataColumn3222.DataType = GetType(Boolean)
        '
        'DataColumn3223
        '
        DataColumn3223.ColumnName = "CWBL"
        DataColumn3223.DataType = GetType(Integer)
        '
        'DataColumn3224
        '
        DataColumn3224.ColumnName = "UnderShort"
        DataColumn3224.DataType = GetType(Boolean)
        '
        'DataColumn3225
        '
        DataColumn3225.ColumnName = "ColorUnderShort"
        DataColumn3225.DataType = GetType(Integer)
        '
        'DataColumn3226
        '
        DataColumn3226.ColumnName = "Tape"
        DataColumn3226.DataType = GetType(Boolean)
        '
        'DataColumn3227
        '
        DataColumn3227.ColumnName = "UniformSocks"
        DataColumn3227.DataType = GetType(Integer)
        '
        'DataColumn3228
        '
        DataColumn3228.ColumnName = "UniformSleeves"
        DataColumn3228.DataType = GetType(Integer)
        '
        'DataColumn3229
        '
        DataColumn3229.ColumnName = "NeckLength"
        DataColumn3229.DataType = GetType(Integer)
        '
        'DataColumn3230
        '
        DataColumn3230.ColumnName = "NeckWidth"
        DataColumn3230.DataType = GetType(Integer)
        '
        'DataColumn3231
        '
        DataColumn3231.ColumnName = "ShoulderHeight"
        DataColumn3231.DataType = GetType(Integer)
        '
        'DataColumn3232
        '
        DataColumn3232.ColumnName = "ShoulderWidth"
        DataColumn3232.DataType = GetType(Integer)
        '
        'DataColumn3233
        '
        DataColumn3233.ColumnName = "Chest"
        DataColumn3233.DataType = GetType(Integer)
        '
        'DataColumn3234
        '
        DataColumn3234.ColumnName = "Waist"
        DataColumn3234.DataType = GetType(Integer)
        '
        'DataColumn3235
        '
        DataColumn3235.ColumnName = "Arm"
        DataColumn3235.DataType = GetType(Integer)
        '
        'DataColumn3236
        '
        DataColumn3236.ColumnName = "LegCirc"
        DataColumn3236.DataType = GetType(Integer)
        '
        'DataColumn3237
        '
        DataColumn3237.ColumnName = "Calf"
        DataColumn3237.DataType = GetType(Integer)
        '
        'DataColumn3238
        '
        DataColumn3238.ColumnName = "LegLength"
        DataColumn3238.DataType = GetType(Integer)
        '
        'DataColumn3239
        '
        DataColumn3239.ColumnName = "HeadLength"
        DataColumn3239.DataType = GetType(Integer)
        '
        'DataColumn3240
        '
        DataColumn3240.ColumnName = "HeadWidth"
        DataColumn3240.DataType = GetType(Integer)
        '
        'DataColumn3241
        '
        DataColumn3241.ColumnName = "HeadDepth"
        DataColumn3241.DataType = GetType(Integer)
        '
        'DataColumn3242
        '
        DataColumn3242.ColumnName = "SkinColor"
        DataColumn3242.DataType = GetType(Integer)
        '
        'DataColumn3243
        '
        DataColumn3243.ColumnName = "SkinTexture"
        DataColumn3243.DataType = GetType(Integer)
        '
        'DataColumn3244
        '
        DataColumn3244.ColumnName = "FaceKitserver"
        '
        'DataColumn3245
        '
        DataColumn3245.ColumnName = "HairKitserver"
        '
        'DataColumn3246
        '
        DataColumn3246.ColumnName = "BootKitserver"
        '
        'DataColumn3247
        '
        DataColumn3247.ColumnName = "ActiveCallname"
        DataColumn3247.DataType = GetType(Boolean)
        '
        'Table_Teams_2008
        '
        Me.Table_Teams_2008.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn3248, Me.DataColumn3249, Me.DataColumn3250, Me.DataColumn3251, Me.DataColumn3252, Me.DataColumn3253, Me.DataColumn3254, Me.DataColumn3255, Me.DataColumn3256, Me.DataColumn3257, Me.DataColumn3258, Me.DataColumn3259, Me.DataColumn3260, Me.DataColumn3261, Me.DataColumn3262, Me.DataColumn3263, Me.DataColumn3264, Me.DataColumn3265, Me.DataColumn3266, Me.DataColumn3267, Me.DataColumn3268, Me.DataColumn3269, Me.DataColumn3270, Me.DataColumn3271, Me.DataColumn3272, Me.DataColumn3273})
        Me.Table_Teams_2008.TableName = "Table_Teams_2008"
        '
        'DataColumn3248
        '
        DataColumn3248.ColumnName = "IDTeam"
        DataColumn3248.DataType = GetType(Integer)
        '
        'DataColumn3249
        '
        DataColumn3249.ColumnName = "TeamName1"
        '
        'DataColumn3250
        '
        DataColumn3250.ColumnName = "TeamName2"
        '
        'DataColumn3251
        '
        DataColumn3251.ColumnName = "TeamAbrev"
        '
        'DataColumn3252
        '
        DataColumn3252.ColumnName = "Stadium"
        DataColumn3252.DataType = GetType(Integer)
        '
        'DataColumn3253
        '
        DataColumn3253.ColumnName = "Chants"
        DataColumn3253.DataType = GetType(Short)
        '
        'DataColumn3254
        '
        DataColumn3254.ColumnName = "Flags"
        DataColumn3254.DataType = GetType(Short)
        '
        'DataColumn3255
        '
        DataColumn3255.ColumnName = "SlotFlag"
        DataColumn3255.DataType = GetType(Short)
        '
        'DataColumn3256
        '
        DataColumn3256.ColumnName = "ActivChant"
        DataColumn3256.DataType = GetType(Boolean)
        '
        'DataColumn3257
        '
        DataColumn3257.ColumnName = "Color1"
        '
        'DataColumn3258
        '
        DataColumn3258.ColumnName = "Color2"
        '
        'DataColumn3259
        '
        DataColumn3259.ColumnName = "Color3"
        '
        'DataColumn3260
        '
        DataColumn3260.ColumnName = "ColorFlag"
        '
        'DataColumn3261
        '
        DataColumn3261.ColumnName = "HomeStadium"
        '
        'DataColumn3262
        '
        DataColumn3262.ColumnName = "Built"
        '
        'DataColumn3263
        '
        DataColumn3263.ColumnName = "Capacity"
        '
        'DataColumn3264
        '
        DataColumn3264.ColumnName = "City"
        '
        'DataColumn3265
        '
        DataColumn3265.ColumnName = "HomeBall"
        '
        'DataColumn3266
        '
        DataColumn3266.ColumnName = "GKHomeLoc"
        DataColumn3266.DataType = GetType(Short)
        '
        'DataColumn3267
        '
        DataColumn3267.ColumnName = "GKAwayLoc"
        DataColumn3267.DataType = GetType(Short)
        '
        'DataColumn3268
        '
        DataColumn3268.ColumnName = "PlHomeLoc"
        DataColumn3268.DataType = GetType(Short)
        '
        'DataColumn3269
        '
        DataColumn3269.ColumnName = "PlAwayLoc"
        DataColumn3269.DataType = GetType(Short)
        '
        'DataColumn3270
        '
        DataColumn3270.ColumnName = "ActivGKHome"
        DataColumn3270.DataType = GetType(Boolean)
        '
        'DataColumn3271
        '
        DataColumn3271.ColumnName = "ActivGKAway"
        DataColumn3271.DataType = GetType(Boolean)
        '
        'DataColumn3272
        '
        DataColumn3272.ColumnName = "ActivPlHOme"
        DataColumn3272.DataType = GetType(Boolean)
        '
        'DataColumn3273
        '
        DataColumn3273.ColumnName = "ActivPlAway"
        DataColumn3273.DataType = GetType(Boolean)
        '
        'TableFormationTmp_2008
        '
        Me.TableFormationTmp_2008.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn3274, Me.DataColumn3275, Me.DataColumn3276, Me.DataColumn3277, Me.DataColumn3278, Me.DataColumn3279, Me.DataColumn3280, Me.DataColumn3281, Me.DataColumn3282, Me.DataColumn3283, Me.DataColumn3284, Me.DataColumn3285, Me.DataColumn3286, Me.DataColumn3287, Me.DataColumn3288, Me.DataColumn3289, Me.DataColumn3290, Me.DataColumn3291, Me.DataColumn3292, Me.DataColumn3293, Me.DataColumn3294, Me.DataColumn3295, Me.DataColumn3296, Me.DataColumn3297, Me.DataColumn3298, Me.DataColumn3299, Me.DataColumn3300, Me.DataColumn3301, Me.DataColumn3302, Me.DataColumn3303, Me.DataColumn3304, Me.DataColumn3305, Me.DataColumn3306, Me.DataColumn3307, Me.DataColumn3308, Me.DataColumn3309, Me.DataColumn3310, Me.DataColumn3311, Me.DataColumn3312, Me.DataColumn3313, Me.DataColumn3314, Me.DataColumn3315, Me.DataColumn3316, Me.DataColumn3317, Me.DataColumn3318, Me.DataColumn3319, Me.DataColumn3320, Me.DataColumn3321, Me.DataColumn3322, Me.DataColumn3323, Me.DataColumn3324, Me.DataColumn3325, Me.DataColumn3326, Me.DataColumn3327, Me.DataColumn3328})
        Me.TableFormationTmp_2008.TableName = "TableFormationTmp_2008"
        '
        'DataColumn3274
        '
        DataColumn3274.ColumnName = "Nom"
        '
        'DataColumn3275
        '
        DataColumn3275.ColumnName = "N°"
        '
        'DataColumn3276
        '
        DataColumn3276.ColumnName = "IDJoueur"
        '
        'DataColumn3277
        '
        DataColumn3277.ColumnName = "Index"
        '
        'DataColumn3278
        '
        DataColumn3278.ColumnName = "IDLigne"
        '
        'DataColumn3279
        '
        DataColumn3279.ColumnName = "PositionEnre"
        '
        'DataColumn3280
        '
        DataColumn3280.ColumnName = "PlayerPositionX"
        DataColumn3280.DataType = GetType(Short)
        '
        'DataColumn3281
        '
        DataColumn3281.ColumnName = "PlayerPositionY"
        DataColumn3281.DataType = GetType(Short)
        '
        'DataColumn3282
        '
        DataColumn3282.ColumnName = "PlayerPosition"
        DataColumn3282.DataType = GetType(Short)
        '
        'DataColumn3283
        '
        DataColumn3283.ColumnName = "AttackArrow"
        DataColumn3283.DataType = GetType(Short)
        '
        'DataColumn3284
        '
        DataColumn3284.ColumnName = "Defence"
        DataColumn3284.DataType = GetType(Short)
        '
        'DataColumn3285
        '
        DataColumn3285.ColumnName = "Marking"
        DataColumn3285.DataType = GetType(Short)
        '
        'DataColumn3286
        '
        DataColumn3286.ColumnName = "PlayerPositionXPA"
        DataColumn3286.DataType = GetType(Short)
        '
        'DataColumn3287
        '
        DataColumn3287.ColumnName = "PlayerPositionYPA"
        DataColumn3287.DataType = GetType(Short)
        '
        'DataColumn3288
        '
        DataColumn3288.ColumnName = "PlayerPositionPA"
        DataColumn3288.DataType = GetType(Short)
        '
        'DataColumn3289
        '
        DataColumn3289.ColumnName = "AttackArrowPA"
        DataColumn3289.DataType = GetType(Short)
        '
        'DataColumn3290
        '
        DataColumn3290.ColumnName = "DefencePA"
        DataColumn3290.DataType = GetType(Short)
        '
        'DataColumn3291
        '
        DataColumn3291.ColumnName = "MarkingPA"
        DataColumn3291.DataType = GetType(Short)
        '
        'DataColumn3292
        '
        DataColumn3292.ColumnName = "PlayerPositionXPB"
        DataColumn3292.DataType = GetType(Short)
        '
        'DataColumn3293
        '
        DataColumn3293.ColumnName = "PlayerPositionYPB"
        DataColumn3293.DataType = GetType(Short)
        '
        'DataColumn3294
        '
        DataColumn3294.ColumnName = "PlayerPositionPB"
        DataColumn3294.DataType = GetType(Short)
        '
        'DataColumn3295
        '
        DataColumn3295.ColumnName = "AttackArrowPB"
        DataColumn3295.DataType = GetType(Short)
        '
        'DataColumn3296
        '
        DataColumn3296.ColumnName = "DefencePB"
        DataColumn3296.DataType = GetType(Short)
        '
        'DataColumn3297
        '
        DataColumn3297.ColumnName = "MarkingPB"
        DataColumn3297.DataType = GetType(Short)
    End Sub
End Class
