Partial Class Main_2013_Form
    Inherits PESLib.Player.FormExtended

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Me.TableFormationTmpImport_OF2_2012.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1164, Me.DataColumn1165, Me.DataColumn1166, Me.DataColumn1167, Me.DataColumn1168, Me.DataColumn1169, Me.DataColumn1724, Me.DataColumn1725, Me.DataColumn1726, Me.DataColumn1727, Me.DataColumn1728, Me.DataColumn1729, Me.DataColumn1730, Me.DataColumn1731, Me.DataColumn1732, Me.DataColumn2200, Me.DataColumn2201, Me.DataColumn2202, Me.DataColumn2203, Me.DataColumn2204, Me.DataColumn2205, Me.DataColumn2206, Me.DataColumn2207, Me.DataColumn2208, Me.DataColumn2209, Me.DataColumn2210, Me.DataColumn2211, Me.DataColumn2212, Me.DataColumn2213, Me.DataColumn2214, Me.DataColumn2215, Me.DataColumn2216, Me.DataColumn2217, Me.DataColumn2218, Me.DataColumn2219, Me.DataColumn2220, Me.DataColumn2221, Me.DataColumn2222, Me.DataColumn2223, Me.DataColumn2224, Me.DataColumn2225, Me.DataColumn2226, Me.DataColumn2227, Me.DataColumn2228, Me.DataColumn2229, Me.DataColumn2230, Me.DataColumn2231, Me.DataColumn2232, Me.DataColumn2233, Me.DataColumn2234, Me.DataColumn2235, Me.DataColumn2236, Me.DataColumn2237, Me.DataColumn2238, Me.DataColumn2239, Me.DataColumn2240, Me.DataColumn2241, Me.DataColumn2242, Me.DataColumn2243, Me.DataColumn2244, Me.DataColumn2245, Me.DataColumn2246, Me.DataColumn2247, Me.DataColumn2248, Me.DataColumn2249})
        Me.TableFormationTmpImport_OF2_2012.TableName = "TableFormationTmpImport_OF2_2012"
        '
        'DataColumn1164
        '
        Me.DataColumn1164.ColumnName = "Nom"
        '
        'DataColumn1165
        '
        Me.DataColumn1165.ColumnName = "N°"
        Me.DataColumn1165.DataType = GetType(Short)
        '
        'DataColumn1166
        '
        Me.DataColumn1166.ColumnName = "IDJoueur"
        Me.DataColumn1166.DataType = GetType(UInteger)
        '
        'DataColumn1167
        '
        Me.DataColumn1167.ColumnName = "Index"
        Me.DataColumn1167.DataType = GetType(Short)
        '
        'DataColumn1168
        '
        Me.DataColumn1168.ColumnName = "IDLigne"
        Me.DataColumn1168.DataType = GetType(Short)
        '
        'DataColumn1169
        '
        Me.DataColumn1169.ColumnName = "PositionEnre"
        '
        'DataColumn1724
        '
        Me.DataColumn1724.ColumnName = "PlayerPositionX"
        Me.DataColumn1724.DataType = GetType(Short)
        '
        'DataColumn1725
        '
        Me.DataColumn1725.ColumnName = "PlayerPositionY"
        Me.DataColumn1725.DataType = GetType(Short)
        '
        'DataColumn1726
        '
        Me.DataColumn1726.ColumnName = "PlayerPosition"
        Me.DataColumn1726.DataType = GetType(Short)
        '
        'DataColumn1727
        '
        Me.DataColumn1727.ColumnName = "PlayerPositionXPA"
        Me.DataColumn1727.DataType = GetType(Short)
        '
        'DataColumn1728
        '
        Me.DataColumn1728.ColumnName = "PlayerPositionYPA"
        Me.DataColumn1728.DataType = GetType(Short)
        '
        'DataColumn1729
        '
        Me.DataColumn1729.ColumnName = "PlayerPositionPA"
        Me.DataColumn1729.DataType = GetType(Short)
        '
        'DataColumn1730
        '
        Me.DataColumn1730.ColumnName = "PlayerPositionXPB"
        Me.DataColumn1730.DataType = GetType(Short)
        '
        'DataColumn1731
        '
        Me.DataColumn1731.ColumnName = "PlayerPositionYPB"
        Me.DataColumn1731.DataType = GetType(Short)
        '
        'DataColumn1732
        '
        Me.DataColumn1732.ColumnName = "PlayerPositionPB"
        Me.DataColumn1732.DataType = GetType(Short)
        '
        'DataColumn2200
        '
        Me.DataColumn2200.ColumnName = "FKL"
        Me.DataColumn2200.DataType = GetType(Short)
        '
        'DataColumn2201
        '
        Me.DataColumn2201.ColumnName = "FKS"
        Me.DataColumn2201.DataType = GetType(Short)
        '
        'DataColumn2202
        '
        Me.DataColumn2202.ColumnName = "FK2"
        Me.DataColumn2202.DataType = GetType(Short)
        '
        'DataColumn2203
        '
        Me.DataColumn2203.ColumnName = "CKL"
        Me.DataColumn2203.DataType = GetType(Short)
        '
        'DataColumn2204
        '
        Me.DataColumn2204.ColumnName = "CKR"
        Me.DataColumn2204.DataType = GetType(Short)
        '
        'DataColumn2205
        '
        Me.DataColumn2205.ColumnName = "Pen"
        Me.DataColumn2205.DataType = GetType(Short)
        '
        'DataColumn2206
        '
        Me.DataColumn2206.ColumnName = "Cap"
        Me.DataColumn2206.DataType = GetType(Short)
        '
        'DataColumn2207
        '
        Me.DataColumn2207.ColumnName = "GamePlanA"
        Me.DataColumn2207.DataType = GetType(Short)
        '
        'DataColumn2208
        '
        Me.DataColumn2208.ColumnName = "GamePlanB"
        Me.DataColumn2208.DataType = GetType(Short)
        '
        'DataColumn2209
        '
        Me.DataColumn2209.ColumnName = "GamePlanY"
        Me.DataColumn2209.DataType = GetType(Short)
        '
        'DataColumn2210
        '
        Me.DataColumn2210.ColumnName = "GamePlanX"
        Me.DataColumn2210.DataType = GetType(Short)
        '
        'DataColumn2211
        '
        Me.DataColumn2211.ColumnName = "JoueurMontantAttaque"
        Me.DataColumn2211.DataType = GetType(Short)
        '
        'DataColumn2212
        '
        Me.DataColumn2212.ColumnName = "ModifierPlanJeu"
        Me.DataColumn2212.DataType = GetType(Short)
        '
        'DataColumn2213
        '
        Me.DataColumn2213.ColumnName = "ChgtAD"
        Me.DataColumn2213.DataType = GetType(Short)
        '
        'DataColumn2214
        '
        Me.DataColumn2214.ColumnName = "LigneArriereN"
        Me.DataColumn2214.DataType = GetType(Short)
        '
        'DataColumn2215
        '
        Me.DataColumn2215.ColumnName = "HorsJeuN"
        Me.DataColumn2215.DataType = GetType(Short)
        '
        'DataColumn2216
        '
        Me.DataColumn2216.ColumnName = "LigneArriereA"
        Me.DataColumn2216.DataType = GetType(Short)
        '
        'DataColumn2217
        '
        Me.DataColumn2217.ColumnName = "HorsJeuA"
        Me.DataColumn2217.DataType = GetType(Short)
        '
        'DataColumn2218
        '
        Me.DataColumn2218.ColumnName = "LigneArriereB"
        Me.DataColumn2218.DataType = GetType(Short)
        '
        'DataColumn2219
        '
        Me.DataColumn2219.ColumnName = "HorsJeuB"
        Me.DataColumn2219.DataType = GetType(Short)
        '
        'DataColumn2220
        '
        Me.DataColumn2220.ColumnName = "OverlapCB"
        Me.DataColumn2220.DataType = GetType(Short)
        '
        'DataColumn2221
        '
        Me.DataColumn2221.ColumnName = "PlayerOrder"
        Me.DataColumn2221.DataType = GetType(Short)
        '
        'DataColumn2222
        '
        Me.DataColumn2222.ColumnName = "JoueurMontantAttaque2"
        Me.DataColumn2222.DataType = GetType(Short)
        '
        'DataColumn2223
        '
        Me.DataColumn2223.ColumnName = "JoueurMontantAttaque3"
        Me.DataColumn2223.DataType = GetType(Short)
        '
        'DataColumn2224
        '
        Me.DataColumn2224.ColumnName = "RelinkID"
        '
        'DataColumn2225
        '
        Me.DataColumn2225.ColumnName = "ActivCL"
        '
        'DataColumn2226
        '
        Me.DataColumn2226.ColumnName = "PlayerSupport"
        Me.DataColumn2226.DataType = GetType(Short)
        '
        'DataColumn2227
        '
        Me.DataColumn2227.ColumnName = "SupportRange"
        Me.DataColumn2227.DataType = GetType(Short)
        '
        'DataColumn2228
        '
        Me.DataColumn2228.ColumnName = "PositionSwitch"
        Me.DataColumn2228.DataType = GetType(Short)
        '
        'DataColumn2229
        '
        Me.DataColumn2229.ColumnName = "AttackingStyle"
        Me.DataColumn2229.DataType = GetType(Short)
        '
        'DataColumn2230
        '
        Me.DataColumn2230.ColumnName = "Pressing"
        Me.DataColumn2230.DataType = GetType(Short)
        '
        'DataColumn2231
        '
        Me.DataColumn2231.ColumnName = "DefensiveLine"
        Me.DataColumn2231.DataType = GetType(Short)
        '
        'DataColumn2232
        '
        Me.DataColumn2232.ColumnName = "Compactness"
        Me.DataColumn2232.DataType = GetType(Short)
        '
        'DataColumn2233
        '
        Me.DataColumn2233.ColumnName = "DefensiveStrategy"
        Me.DataColumn2233.DataType = GetType(Short)
        '
        'DataColumn2234
        '
        Me.DataColumn2234.ColumnName = "PlayerSupportPA"
        Me.DataColumn2234.DataType = GetType(Short)
        '
        'DataColumn2235
        '
        Me.DataColumn2235.ColumnName = "SupportRangePA"
        Me.DataColumn2235.DataType = GetType(Short)
        '
        'DataColumn2236
        '
        Me.DataColumn2236.ColumnName = "PositionSwitchPA"
        Me.DataColumn2236.DataType = GetType(Short)
        '
        'DataColumn2237
        '
        Me.DataColumn2237.ColumnName = "AttackingStylePA"
        Me.DataColumn2237.DataType = GetType(Short)
        '
        'DataColumn2238
        '
        Me.DataColumn2238.ColumnName = "PressingPA"
        Me.DataColumn2238.DataType = GetType(Short)
        '
        'DataColumn2239
        '
        Me.DataColumn2239.ColumnName = "DefensiveLinePA"
        Me.DataColumn2239.DataType = GetType(Short)
        '
        'DataColumn2240
        '
        Me.DataColumn2240.ColumnName = "CompactnessPA"
        Me.DataColumn2240.DataType = GetType(Short)
        '
        'DataColumn2241
        '
        Me.DataColumn2241.ColumnName = "DefensiveStrategyPA"
        Me.DataColumn2241.DataType = GetType(Short)
        '
        'DataColumn2242
        '
        Me.DataColumn2242.ColumnName = "PlayerSupportPB"
        Me.DataColumn2242.DataType = GetType(Short)
        '
        'DataColumn2243
        '
        Me.DataColumn2243.ColumnName = "SupportRangePB"
        Me.DataColumn2243.DataType = GetType(Short)
        '
        'DataColumn2244
        '
        Me.DataColumn2244.ColumnName = "PositionSwitchPB"
        Me.DataColumn2244.DataType = GetType(Short)
        '
        'DataColumn2245
        '
        Me.DataColumn2245.ColumnName = "AttackingStylePB"
        Me.DataColumn2245.DataType = GetType(Short)
        '
        'DataColumn2246
        '
        Me.DataColumn2246.ColumnName = "PressingPB"
        Me.DataColumn2246.DataType = GetType(Short)
        '
        'DataColumn2247
        '
        Me.DataColumn2247.ColumnName = "DefensiveLinePB"
        Me.DataColumn2247.DataType = GetType(Short)
        '
        'DataColumn2248
        '
        Me.DataColumn2248.ColumnName = "CompactnessPB"
        Me.DataColumn2248.DataType = GetType(Short)
        '
        'DataColumn2249
        '
        Me.DataColumn2249.ColumnName = "DefensiveStrategyPB"
        Me.DataColumn2249.DataType = GetType(Short)
        '
        'Table_Stadiums_2012_OF2
        '
        Me.Table_Stadiums_2012_OF2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2250, Me.DataColumn2251, Me.DataColumn2252, Me.DataColumn2253, Me.DataColumn2254, Me.DataColumn2255, Me.DataColumn3054, Me.DataColumn3055, Me.DataColumn3056, Me.DataColumn3057, Me.DataColumn3058, Me.DataColumn3059, Me.DataColumn3060, Me.DataColumn3061, Me.DataColumn3062})
        Me.Table_Stadiums_2012_OF2.TableName = "Table_Stadiums_2012_OF2"
        '
        'DataColumn2250
        '
        Me.DataColumn2250.ColumnName = "Nom"
        '
        'DataColumn2251
        '
        Me.DataColumn2251.ColumnName = "ID"
        Me.DataColumn2251.DataType = GetType(Short)
        '
        'DataColumn2252
        '
        Me.DataColumn2252.ColumnName = "Construction"
        Me.DataColumn2252.DataType = GetType(UInteger)
        '
        'DataColumn2253
        '
        Me.DataColumn2253.ColumnName = "Seats"
        Me.DataColumn2253.DataType = GetType(UInteger)
        '
        'DataColumn2254
        '
        Me.DataColumn2254.ColumnName = "Order"
        '
        'DataColumn2255
        '
        Me.DataColumn2255.ColumnName = "Default_Name"
        '
        'DataColumn3054
        '
        Me.DataColumn3054.ColumnName = "Byte_01"
        Me.DataColumn3054.DataType = GetType(Short)
        '
        'DataColumn3055
        '
        Me.DataColumn3055.ColumnName = "Byte_02"
        Me.DataColumn3055.DataType = GetType(Short)
        '
        'DataColumn3056
        '
        Me.DataColumn3056.ColumnName = "Byte_03"
        Me.DataColumn3056.DataType = GetType(Short)
        '
        'DataColumn3057
        '
        Me.DataColumn3057.ColumnName = "Byte_04"
        Me.DataColumn3057.DataType = GetType(Short)
        '
        'DataColumn3058
        '
        Me.DataColumn3058.ColumnName = "Index"
        Me.DataColumn3058.DataType = GetType(Short)
        '
        'DataColumn3059
        '
        Me.DataColumn3059.ColumnName = "Fake"
        Me.DataColumn3059.DataType = GetType(Boolean)
        '
        'DataColumn3060
        '
        Me.DataColumn3060.ColumnName = "Continent"
        '
        'DataColumn3061
        '
        Me.DataColumn3061.ColumnName = "Country"
        '
        'DataColumn3062
        '
        Me.DataColumn3062.ColumnName = "City"
        '
        'Table_Leagues_2012_OF2
        '
        Me.Table_Leagues_2012_OF2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2256, Me.DataColumn2257, Me.DataColumn2258, Me.DataColumn2259, Me.DataColumn2260, Me.DataColumn2261, Me.DataColumn2262, Me.DataColumn2263, Me.DataColumn2264, Me.DataColumn2265, Me.DataColumn2266, Me.DataColumn4041, Me.DataColumn4042, Me.DataColumn4043, Me.DataColumn4044})
        Me.Table_Leagues_2012_OF2.TableName = "Table_Leagues_2012_OF2"
        '
        'DataColumn2256
        '
        Me.DataColumn2256.ColumnName = "Nom"
        '
        'DataColumn2257
        '
        Me.DataColumn2257.ColumnName = "Activation"
        Me.DataColumn2257.DataType = GetType(Boolean)
        '
        'DataColumn2258
        '
        Me.DataColumn2258.ColumnName = "ID_Logo"
        Me.DataColumn2258.DataType = GetType(Short)
        '
        'DataColumn2259
        '
        Me.DataColumn2259.ColumnName = "Activ_Logo"
        Me.DataColumn2259.DataType = GetType(Short)
        '
        'DataColumn2260
        '
        Me.DataColumn2260.ColumnName = "Badge"
        Me.DataColumn2260.DataType = GetType(Short)
        '
        'DataColumn2261
        '
        Me.DataColumn2261.ColumnName = "Standing_Ranking"
        Me.DataColumn2261.DataType = GetType(Short)
        '
        'DataColumn2262
        '
        Me.DataColumn2262.ColumnName = "Cards_Collected"
        Me.DataColumn2262.DataType = GetType(Short)
        '
        'DataColumn2263
        '
        Me.DataColumn2263.ColumnName = "Ball_Type"
        Me.DataColumn2263.DataType = GetType(Short)
        '
        'DataColumn2264
        '
        Me.DataColumn2264.ColumnName = "Cup_Match"
        Me.DataColumn2264.DataType = GetType(Boolean)
        '
        'DataColumn2265
        '
        Me.DataColumn2265.ColumnName = "Group_Name"
        Me.DataColumn2265.DataType = GetType(Short)
        '
        'DataColumn2266
        '
        Me.DataColumn2266.ColumnName = "Name1"
        '
        'DataColumn4041
        '
        Me.DataColumn4041.ColumnName = "Index"
        Me.DataColumn4041.DataType = GetType(Short)
        '
        'DataColumn4042
        '
        Me.DataColumn4042.ColumnName = "ID"
        Me.DataColumn4042.DataType = GetType(Short)
        '
        'DataColumn4043
        '
        Me.DataColumn4043.ColumnName = "Default_Name"
        '
        'DataColumn4044
        '
        Me.DataColumn4044.ColumnName = "Real_Name"
        '
        'Table_Players_2012_OF2
        '
        Me.Table_Players_2012_OF2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2267, Me.DataColumn2268, Me.DataColumn2269, Me.DataColumn2270, Me.DataColumn2271, Me.DataColumn2272, Me.DataColumn2273, Me.DataColumn2274, Me.DataColumn2275, Me.DataColumn2276, Me.DataColumn2277, Me.DataColumn2278, Me.DataColumn2279, Me.DataColumn2280, Me.DataColumn2281, Me.DataColumn2282, Me.DataColumn2283, Me.DataColumn2284, Me.DataColumn2285, Me.DataColumn2286, Me.DataColumn2287, Me.DataColumn2288, Me.DataColumn2289, Me.DataColumn2290, Me.DataColumn2291, Me.DataColumn2292, Me.DataColumn2293, Me.DataColumn2297, Me.DataColumn2298, Me.DataColumn2299, Me.DataColumn2387, Me.DataColumn2427, Me.DataColumn2428, Me.DataColumn2429, Me.DataColumn2430, Me.DataColumn2431, Me.DataColumn2432, Me.DataColumn2433, Me.DataColumn2434, Me.DataColumn2435, Me.DataColumn2436, Me.DataColumn2437, Me.DataColumn2438, Me.DataColumn2439, Me.DataColumn2440, Me.DataColumn2441, Me.DataColumn2442, Me.DataColumn2443, Me.DataColumn2444, Me.DataColumn2445, Me.DataColumn2446, Me.DataColumn2447, Me.DataColumn2448, Me.DataColumn2449, Me.DataColumn2450, Me.DataColumn2451, Me.DataColumn2452, Me.DataColumn2453, Me.DataColumn2454, Me.DataColumn2455, Me.DataColumn2456, Me.DataColumn2457, Me.DataColumn2458, Me.DataColumn2459, Me.DataColumn2460, Me.DataColumn2461, Me.DataColumn2462, Me.DataColumn2463, Me.DataColumn2464, Me.DataColumn2465, Me.DataColumn2466, Me.DataColumn2467, Me.DataColumn2468, Me.DataColumn2469, Me.DataColumn2470, Me.DataColumn2471, Me.DataColumn2472, Me.DataColumn2473, Me.DataColumn2474, Me.DataColumn2475, Me.DataColumn2476, Me.DataColumn2477, Me.DataColumn2478, Me.DataColumn2479, Me.DataColumn2480, Me.DataColumn2481, Me.DataColumn2482, Me.DataColumn2483, Me.DataColumn2484, Me.DataColumn2485, Me.DataColumn2486, Me.DataColumn2487, Me.DataColumn2488, Me.DataColumn2489, Me.DataColumn2490, Me.DataColumn2491, Me.DataColumn2492, Me.DataColumn2493, Me.DataColumn2494, Me.DataColumn2495, Me.DataColumn2496, Me.DataColumn2497, Me.DataColumn2498, Me.DataColumn2499, Me.DataColumn2500, Me.DataColumn2501, Me.DataColumn2502, Me.DataColumn2503, Me.DataColumn2504, Me.DataColumn2505, Me.DataColumn2506, Me.DataColumn2507, Me.DataColumn2508, Me.DataColumn2509, Me.DataColumn2510, Me.DataColumn2511, Me.DataColumn2512, Me.DataColumn2513, Me.DataColumn2514, Me.DataColumn2515, Me.DataColumn2516, Me.DataColumn2517, Me.DataColumn2518, Me.DataColumn2519, Me.DataColumn2520, Me.DataColumn2521, Me.DataColumn2522, Me.DataColumn2523, Me.DataColumn2524, Me.DataColumn2525, Me.DataColumn2526, Me.DataColumn2527, Me.DataColumn2528, Me.DataColumn2529, Me.DataColumn2530, Me.DataColumn2531, Me.DataColumn2532, Me.DataColumn2533, Me.DataColumn2534, Me.DataColumn2535, Me.DataColumn2536, Me.DataColumn2537, Me.DataColumn2538, Me.DataColumn2539, Me.DataColumn2540, Me.DataColumn2541, Me.DataColumn2542, Me.DataColumn2543, Me.DataColumn2544, Me.DataColumn2545, Me.DataColumn2546, Me.DataColumn2547, Me.DataColumn2548, Me.DataColumn2549, Me.DataColumn2550, Me.DataColumn2551, Me.DataColumn2552, Me.DataColumn2553, Me.DataColumn2554, Me.DataColumn2555, Me.DataColumn2556, Me.DataColumn2557, Me.DataColumn2558, Me.DataColumn2559, Me.DataColumn2560, Me.DataColumn2561, Me.DataColumn2562, Me.DataColumn2563, Me.DataColumn2564, Me.DataColumn2565, Me.DataColumn2566, Me.DataColumn2567, Me.DataColumn2568, Me.DataColumn2569, Me.DataColumn2570, Me.DataColumn2571, Me.DataColumn2572, Me.DataColumn2573, Me.DataColumn2574, Me.DataColumn2575, Me.DataColumn2576, Me.DataColumn2577, Me.DataColumn2578, Me.DataColumn2579, Me.DataColumn2580, Me.DataColumn2581, Me.DataColumn2582, Me.DataColumn2583, Me.DataColumn2584, Me.DataColumn2585, Me.DataColumn2586, Me.DataColumn2587, Me.DataColumn2588, Me.DataColumn2589, Me.DataColumn2590, Me.DataColumn2591, Me.DataColumn2592, Me.DataColumn2593, Me.DataColumn2594, Me.DataColumn2595, Me.DataColumn2596, Me.DataColumn2597, Me.DataColumn2598, Me.DataColumn2599, Me.DataColumn2600, Me.DataColumn2601, Me.DataColumn2602, Me.DataColumn2603, Me.DataColumn2604, Me.DataColumn2605, Me.DataColumn2606, Me.DataColumn2607, Me.DataColumn2608, Me.DataColumn2609, Me.DataColumn2610, Me.DataColumn2611, Me.DataColumn2612, Me.DataColumn2613, Me.DataColumn2614, Me.DataColumn2615, Me.DataColumn2616, Me.DataColumn2617, Me.DataColumn2618, Me.DataColumn2619, Me.DataColumn2620, Me.DataColumn2621, Me.DataColumn2622, Me.DataColumn2623, Me.DataColumn2624, Me.DataColumn2625, Me.DataColumn2626, Me.DataColumn2627, Me.DataColumn2628, Me.DataColumn2629, Me.DataColumn2630, Me.DataColumn2631, Me.DataColumn2632, Me.DataColumn2633, Me.DataColumn2634, Me.DataColumn2635, Me.DataColumn2636, Me.DataColumn2637, Me.DataColumn2638, Me.DataColumn2639, Me.DataColumn2640, Me.DataColumn2641, Me.DataColumn2642, Me.DataColumn2643, Me.DataColumn2644, Me.DataColumn2645, Me.DataColumn2646, Me.DataColumn2647, Me.DataColumn2648, Me.DataColumn2649, Me.DataColumn2650, Me.DataColumn3052, Me.DataColumn3053, Me.DataColumn3070, Me.DataColumn3071, Me.DataColumn3072, Me.DataColumn3073, Me.DataColumn3074, Me.DataColumn3075, Me.DataColumn3076, Me.DataColumn3077, Me.DataColumn3078, Me.DataColumn3079, Me.DataColumn3080, Me.DataColumn3081, Me.DataColumn3082, Me.DataColumn3083, Me.DataColumn3084, Me.DataColumn3085, Me.DataColumn2963, Me.DataColumn2956})
        Me.Table_Players_2012_OF2.TableName = "Table_Players_2012_OF2"
        '
        'DataColumn2267
        '
        Me.DataColumn2267.ColumnName = "Index"
        Me.DataColumn2267.DataType = GetType(Integer)
        '
        'DataColumn2268
        '
        Me.DataColumn2268.ColumnName = "PlayerID"
        Me.DataColumn2268.DataType = GetType(UInteger)
        '
        'DataColumn2269
        '
        Me.DataColumn2269.ColumnName = "Nom"
        '
        'DataColumn2270
        '
        Me.DataColumn2270.ColumnName = "NomDos"
        '
        'DataColumn2271
        '
        Me.DataColumn2271.ColumnName = "Commentaire"
        Me.DataColumn2271.DataType = GetType(UInteger)
        '
        'DataColumn2272
        '
        Me.DataColumn2272.ColumnName = "EspacementLettre"
        Me.DataColumn2272.DataType = GetType(Integer)
        '
        'DataColumn2273
        '
        Me.DataColumn2273.ColumnName = "Nationalite"
        Me.DataColumn2273.DataType = GetType(UShort)
        '
        'DataColumn2274
        '
        Me.DataColumn2274.ColumnName = "Age"
        Me.DataColumn2274.DataType = GetType(Integer)
        '
        'DataColumn2275
        '
        Me.DataColumn2275.ColumnName = "PiedFort"
        '
        'DataColumn2276
        '
        Me.DataColumn2276.ColumnName = "Taille"
        Me.DataColumn2276.DataType = GetType(Integer)
        '
        'DataColumn2277
        '
        Me.DataColumn2277.ColumnName = "Poids"
        Me.DataColumn2277.DataType = GetType(Integer)
        '
        'DataColumn2278
        '
        Me.DataColumn2278.ColumnName = "Typedeprogression"
        Me.DataColumn2278.DataType = GetType(Integer)
        '
        'DataColumn2279
        '
        Me.DataColumn2279.ColumnName = "MouvDribble"
        Me.DataColumn2279.DataType = GetType(Short)
        '
        'DataColumn2280
        '
        Me.DataColumn2280.ColumnName = "CoupFranc"
        Me.DataColumn2280.DataType = GetType(Short)
        '
        'DataColumn2281
        '
        Me.DataColumn2281.ColumnName = "Degagement"
        Me.DataColumn2281.DataType = GetType(Short)
        '
        'DataColumn2282
        '
        Me.DataColumn2282.ColumnName = "TirauBut"
        Me.DataColumn2282.DataType = GetType(Short)
        '
        'DataColumn2283
        '
        Me.DataColumn2283.ColumnName = "DanseapresBut1"
        Me.DataColumn2283.DataType = GetType(Short)
        '
        'DataColumn2284
        '
        Me.DataColumn2284.ColumnName = "DanseapresBut2"
        Me.DataColumn2284.DataType = GetType(Short)
        '
        'DataColumn2285
        '
        Me.DataColumn2285.ColumnName = "Coteprefere"
        '
        'DataColumn2286
        '
        Me.DataColumn2286.ColumnName = "Positionenregistree"
        '
        'DataColumn2287
        '
        Me.DataColumn2287.ColumnName = "SS"
        Me.DataColumn2287.DataType = GetType(Boolean)
        '
        'DataColumn2288
        '
        Me.DataColumn2288.ColumnName = "RWF"
        Me.DataColumn2288.DataType = GetType(Boolean)
        '
        'DataColumn2289
        '
        Me.DataColumn2289.ColumnName = "LMF"
        Me.DataColumn2289.DataType = GetType(Boolean)
        '
        'DataColumn2290
        '
        Me.DataColumn2290.ColumnName = "DMF"
        Me.DataColumn2290.DataType = GetType(Boolean)
        '
        'DataColumn2291
        '
        Me.DataColumn2291.ColumnName = "CMF"
        Me.DataColumn2291.DataType = GetType(Boolean)
        '
        'DataColumn2292
        '
        Me.DataColumn2292.ColumnName = "AMF"
        Me.DataColumn2292.DataType = GetType(Boolean)
        '
        'DataColumn2293
        '
        Me.DataColumn2293.ColumnName = "RMF"
        Me.DataColumn2293.DataType = GetType(Boolean)
        '
        'DataColumn2297
        '
        Me.DataColumn2297.ColumnName = "LB"
        Me.DataColumn2297.DataType = GetType(Boolean)
        '
        'DataColumn2298
        '
        Me.DataColumn2298.ColumnName = "SW"
        Me.DataColumn2298.DataType = GetType(Boolean)
        '
        'DataColumn2299
        '
        Me.DataColumn2299.ColumnName = "CB"
        Me.DataColumn2299.DataType = GetType(Boolean)
        '
        'DataColumn2387
        '
        Me.DataColumn2387.ColumnName = "RB"
        Me.DataColumn2387.DataType = GetType(Boolean)
        '
        'DataColumn2427
        '
        Me.DataColumn2427.ColumnName = "GK"
        Me.DataColumn2427.DataType = GetType(Boolean)
        '
        'DataColumn2428
        '
        Me.DataColumn2428.ColumnName = "Attaque"
        Me.DataColumn2428.DataType = GetType(Integer)
        '
        'DataColumn2429
        '
        Me.DataColumn2429.ColumnName = "Defense"
        Me.DataColumn2429.DataType = GetType(Integer)
        '
        'DataColumn2430
        '
        Me.DataColumn2430.ColumnName = "Equilibre"
        Me.DataColumn2430.DataType = GetType(Integer)
        '
        'DataColumn2431
        '
        Me.DataColumn2431.ColumnName = "ConditionPhysique"
        Me.DataColumn2431.DataType = GetType(Integer)
        '
        'DataColumn2432
        '
        Me.DataColumn2432.ColumnName = "Vitessemaximum"
        Me.DataColumn2432.DataType = GetType(Integer)
        '
        'DataColumn2433
        '
        Me.DataColumn2433.ColumnName = "Acceleration"
        Me.DataColumn2433.DataType = GetType(Integer)
        '
        'DataColumn2434
        '
        Me.DataColumn2434.ColumnName = "Reaction"
        Me.DataColumn2434.DataType = GetType(Integer)
        '
        'DataColumn2435
        '
        Me.DataColumn2435.ColumnName = "Agilite"
        Me.DataColumn2435.DataType = GetType(Integer)
        '
        'DataColumn2436
        '
        Me.DataColumn2436.ColumnName = "PrDribble"
        Me.DataColumn2436.DataType = GetType(Integer)
        '
        'DataColumn2437
        '
        Me.DataColumn2437.ColumnName = "VtDribble"
        Me.DataColumn2437.DataType = GetType(Integer)
        '
        'DataColumn2438
        '
        Me.DataColumn2438.ColumnName = "PrPasseCourte"
        Me.DataColumn2438.DataType = GetType(Integer)
        '
        'DataColumn2439
        '
        Me.DataColumn2439.ColumnName = "VtPasseCourte"
        Me.DataColumn2439.DataType = GetType(Integer)
        '
        'DataColumn2440
        '
        Me.DataColumn2440.ColumnName = "PrPasseLongue"
        Me.DataColumn2440.DataType = GetType(Integer)
        '
        'DataColumn2441
        '
        Me.DataColumn2441.ColumnName = "VtPasseLongue"
        Me.DataColumn2441.DataType = GetType(Integer)
        '
        'DataColumn2442
        '
        Me.DataColumn2442.ColumnName = "PrecisionTir"
        Me.DataColumn2442.DataType = GetType(Integer)
        '
        'DataColumn2443
        '
        Me.DataColumn2443.ColumnName = "PuissanceTir"
        Me.DataColumn2443.DataType = GetType(Integer)
        '
        'DataColumn2444
        '
        Me.DataColumn2444.ColumnName = "TechniqueTir"
        Me.DataColumn2444.DataType = GetType(Integer)
        '
        'DataColumn2445
        '
        Me.DataColumn2445.ColumnName = "PrecisionCF"
        Me.DataColumn2445.DataType = GetType(Integer)
        '
        'DataColumn2446
        '
        Me.DataColumn2446.ColumnName = "Effet"
        Me.DataColumn2446.DataType = GetType(Integer)
        '
        'DataColumn2447
        '
        Me.DataColumn2447.ColumnName = "Tete"
        Me.DataColumn2447.DataType = GetType(Integer)
        '
        'DataColumn2448
        '
        Me.DataColumn2448.ColumnName = "Detente"
        Me.DataColumn2448.DataType = GetType(Integer)
        '
        'DataColumn2449
        '
        Me.DataColumn2449.ColumnName = "Technique"
        Me.DataColumn2449.DataType = GetType(Integer)
        '
        'DataColumn2450
        '
        Me.DataColumn2450.ColumnName = "Agressivite"
        Me.DataColumn2450.DataType = GetType(Integer)
        '
        'DataColumn2451
        '
        Me.DataColumn2451.ColumnName = "Mental"
        Me.DataColumn2451.DataType = GetType(Integer)
        '
        'DataColumn2452
        '
        Me.DataColumn2452.ColumnName = "TechniqueGardien"
        Me.DataColumn2452.DataType = GetType(Integer)
        '
        'DataColumn2453
        '
        Me.DataColumn2453.ColumnName = "Jeud'Equipe"
        Me.DataColumn2453.DataType = GetType(Integer)
        '
        'DataColumn2454
        '
        Me.DataColumn2454.ColumnName = "Endurance"
        Me.DataColumn2454.DataType = GetType(Integer)
        '
        'DataColumn2455
        '
        Me.DataColumn2455.ColumnName = "PrPiedFaible"
        Me.DataColumn2455.DataType = GetType(Integer)
        '
        'DataColumn2456
        '
        Me.DataColumn2456.ColumnName = "FrPiedFaible"
        Me.DataColumn2456.DataType = GetType(Integer)
        '
        'DataColumn2457
        '
        Me.DataColumn2457.ColumnName = "FrequenceBlessure"
        Me.DataColumn2457.DataType = GetType(Short)
        '
        'DataColumn2458
        '
        Me.DataColumn2458.ColumnName = "Dribble"
        Me.DataColumn2458.DataType = GetType(Boolean)
        '
        'DataColumn2459
        '
        Me.DataColumn2459.ColumnName = "Garderleballonendribble"
        Me.DataColumn2459.DataType = GetType(Boolean)
        '
        'DataColumn2460
        '
        Me.DataColumn2460.ColumnName = "Placement"
        Me.DataColumn2460.DataType = GetType(Boolean)
        '
        'DataColumn2461
        '
        Me.DataColumn2461.ColumnName = "Reflexe"
        Me.DataColumn2461.DataType = GetType(Boolean)
        '
        'DataColumn2462
        '
        Me.DataColumn2462.ColumnName = "Leader"
        Me.DataColumn2462.DataType = GetType(Boolean)
        '
        'DataColumn2463
        '
        Me.DataColumn2463.ColumnName = "Passeur"
        Me.DataColumn2463.DataType = GetType(Boolean)
        '
        'DataColumn2464
        '
        Me.DataColumn2464.ColumnName = "Buteur"
        Me.DataColumn2464.DataType = GetType(Boolean)
        '
        'DataColumn2465
        '
        Me.DataColumn2465.ColumnName = "Buteur1contre1"
        Me.DataColumn2465.DataType = GetType(Boolean)
        '
        'DataColumn2466
        '
        Me.DataColumn2466.ColumnName = "JoueurdePointe"
        Me.DataColumn2466.DataType = GetType(Boolean)
        '
        'DataColumn2467
        '
        Me.DataColumn2467.ColumnName = "Lignes"
        Me.DataColumn2467.DataType = GetType(Boolean)
        '
        'DataColumn2468
        '
        Me.DataColumn2468.ColumnName = "Tiraucentre"
        Me.DataColumn2468.DataType = GetType(Boolean)
        '
        'DataColumn2469
        '
        Me.DataColumn2469.ColumnName = "Cote"
        Me.DataColumn2469.DataType = GetType(Boolean)
        '
        'DataColumn2470
        '
        Me.DataColumn2470.ColumnName = "Centre"
        Me.DataColumn2470.DataType = GetType(Boolean)
        '
        'DataColumn2471
        '
        Me.DataColumn2471.ColumnName = "Penalty"
        Me.DataColumn2471.DataType = GetType(Boolean)
        '
        'DataColumn2472
        '
        Me.DataColumn2472.ColumnName = "PassesansControle"
        Me.DataColumn2472.DataType = GetType(Boolean)
        '
        'DataColumn2473
        '
        Me.DataColumn2473.ColumnName = "Exterieur"
        Me.DataColumn2473.DataType = GetType(Boolean)
        '
        'DataColumn2474
        '
        Me.DataColumn2474.ColumnName = "Marquage"
        Me.DataColumn2474.DataType = GetType(Boolean)
        '
        'DataColumn2475
        '
        Me.DataColumn2475.ColumnName = "TacleGlisse"
        Me.DataColumn2475.DataType = GetType(Boolean)
        '
        'DataColumn2476
        '
        Me.DataColumn2476.ColumnName = "Couverture"
        Me.DataColumn2476.DataType = GetType(Boolean)
        '
        'DataColumn2477
        '
        Me.DataColumn2477.ColumnName = "DefenseenLigne"
        Me.DataColumn2477.DataType = GetType(Boolean)
        '
        'DataColumn2478
        '
        Me.DataColumn2478.ColumnName = "GardiensurPenalty"
        Me.DataColumn2478.DataType = GetType(Boolean)
        '
        'DataColumn2479
        '
        Me.DataColumn2479.ColumnName = "Gardien1contre1"
        Me.DataColumn2479.DataType = GetType(Boolean)
        '
        'DataColumn2480
        '
        Me.DataColumn2480.ColumnName = "ToucheLongue"
        Me.DataColumn2480.DataType = GetType(Boolean)
        '
        'DataColumn2481
        '
        Me.DataColumn2481.ColumnName = "SelNat"
        Me.DataColumn2481.DataType = GetType(Integer)
        '
        'DataColumn2482
        '
        Me.DataColumn2482.ColumnName = "Team"
        Me.DataColumn2482.DataType = GetType(Integer)
        '
        'DataColumn2483
        '
        Me.DataColumn2483.ColumnName = "Other"
        Me.DataColumn2483.DataType = GetType(Integer)
        '
        'DataColumn2484
        '
        Me.DataColumn2484.ColumnName = "Classic"
        Me.DataColumn2484.DataType = GetType(Integer)
        '
        'DataColumn2485
        '
        Me.DataColumn2485.ColumnName = "NumeroSelNat"
        '
        'DataColumn2486
        '
        Me.DataColumn2486.ColumnName = "NumeroClub"
        '
        'DataColumn2487
        '
        Me.DataColumn2487.ColumnName = "NumeroClassic"
        '
        'DataColumn2488
        '
        Me.DataColumn2488.ColumnName = "Boots"
        Me.DataColumn2488.DataType = GetType(UShort)
        '
        'DataColumn2489
        '
        Me.DataColumn2489.ColumnName = "Gloves"
        Me.DataColumn2489.DataType = GetType(Boolean)
        '
        'DataColumn2490
        '
        Me.DataColumn2490.ColumnName = "FaceSlot"
        Me.DataColumn2490.DataType = GetType(Short)
        '
        'DataColumn2491
        '
        Me.DataColumn2491.ColumnName = "HairSlot"
        Me.DataColumn2491.DataType = GetType(Short)
        '
        'DataColumn2492
        '
        Me.DataColumn2492.ColumnName = "Activation_Hair"
        Me.DataColumn2492.DataType = GetType(Short)
        '
        'DataColumn2493
        '
        Me.DataColumn2493.ColumnName = "LinkingFace"
        Me.DataColumn2493.DataType = GetType(Boolean)
        '
        'DataColumn2494
        '
        Me.DataColumn2494.ColumnName = "LinkingHair"
        Me.DataColumn2494.DataType = GetType(Boolean)
        '
        'DataColumn2495
        '
        Me.DataColumn2495.ColumnName = "FaceMode"
        '
        'DataColumn2496
        '
        Me.DataColumn2496.ColumnName = "CRonaldoDribble"
        Me.DataColumn2496.DataType = GetType(Boolean)
        '
        'DataColumn2497
        '
        Me.DataColumn2497.ColumnName = "FlipFlapDribble"
        Me.DataColumn2497.DataType = GetType(Boolean)
        '
        'DataColumn2498
        '
        Me.DataColumn2498.ColumnName = "PlayerType"
        '
        'DataColumn2499
        '
        Me.DataColumn2499.ColumnName = "FBR"
        Me.DataColumn2499.DataType = GetType(Boolean)
        '
        'DataColumn2500
        '
        Me.DataColumn2500.ColumnName = "CFBR"
        Me.DataColumn2500.DataType = GetType(Integer)
        '
        'DataColumn2501
        '
        Me.DataColumn2501.ColumnName = "FBL"
        Me.DataColumn2501.DataType = GetType(Boolean)
        '
        'DataColumn2502
        '
        Me.DataColumn2502.ColumnName = "CFBL"
        Me.DataColumn2502.DataType = GetType(Integer)
        '
        'DataColumn2503
        '
        Me.DataColumn2503.ColumnName = "WBR"
        Me.DataColumn2503.DataType = GetType(Boolean)
        '
        'DataColumn2504
        '
        Me.DataColumn2504.ColumnName = "CWBR"
        Me.DataColumn2504.DataType = GetType(Integer)
        '
        'DataColumn2505
        '
        Me.DataColumn2505.ColumnName = "WBL"
        Me.DataColumn2505.DataType = GetType(Boolean)
        '
        'DataColumn2506
        '
        Me.DataColumn2506.ColumnName = "CWBL"
        Me.DataColumn2506.DataType = GetType(Integer)
        '
        'DataColumn2507
        '
        Me.DataColumn2507.ColumnName = "UnderShort"
        Me.DataColumn2507.DataType = GetType(Boolean)
        '
        'DataColumn2508
        '
        Me.DataColumn2508.ColumnName = "ColorUnderShort"
        Me.DataColumn2508.DataType = GetType(Integer)
        '
        'DataColumn2509
        '
        Me.DataColumn2509.ColumnName = "Tape"
        Me.DataColumn2509.DataType = GetType(Boolean)
        '
        'DataColumn2510
        '
        Me.DataColumn2510.ColumnName = "UniformSocks"
        Me.DataColumn2510.DataType = GetType(Integer)
        '
        'DataColumn2511
        '
        Me.DataColumn2511.ColumnName = "UniformSleeves"
        Me.DataColumn2511.DataType = GetType(Integer)
        '
        'DataColumn2512
        '
        Me.DataColumn2512.ColumnName = "NeckLength"
        Me.DataColumn2512.DataType = GetType(Integer)
        '
        'DataColumn2513
        '
        Me.DataColumn2513.ColumnName = "NeckWidth"
        Me.DataColumn2513.DataType = GetType(Integer)
        '
        'DataColumn2514
        '
        Me.DataColumn2514.ColumnName = "ShoulderHeight"
        Me.DataColumn2514.DataType = GetType(Integer)
        '
        'DataColumn2515
        '
        Me.DataColumn2515.ColumnName = "ShoulderWidth"
        Me.DataColumn2515.DataType = GetType(Integer)
        '
        'DataColumn2516
        '
        Me.DataColumn2516.ColumnName = "Chest"
        Me.DataColumn2516.DataType = GetType(Integer)
        '
        'DataColumn2517
        '
        Me.DataColumn2517.ColumnName = "Waist"
        Me.DataColumn2517.DataType = GetType(Integer)
        '
        'DataColumn2518
        '
        Me.DataColumn2518.ColumnName = "Arm"
        Me.DataColumn2518.DataType = GetType(Integer)
        '
        'DataColumn2519
        '
        Me.DataColumn2519.ColumnName = "LegCirc"
        Me.DataColumn2519.DataType = GetType(Integer)
        '
        'DataColumn2520
        '
        Me.DataColumn2520.ColumnName = "Calf"
        Me.DataColumn2520.DataType = GetType(Integer)
        '
        'DataColumn2521
        '
        Me.DataColumn2521.ColumnName = "LegLength"
        Me.DataColumn2521.DataType = GetType(Integer)
        '
        'DataColumn2522
        '
        Me.DataColumn2522.ColumnName = "HeadLength"
        Me.DataColumn2522.DataType = GetType(Integer)
        '
        'DataColumn2523
        '
        Me.DataColumn2523.ColumnName = "HeadWidth"
        Me.DataColumn2523.DataType = GetType(Integer)
        '
        'DataColumn2524
        '
        Me.DataColumn2524.ColumnName = "HeadDepth"
        Me.DataColumn2524.DataType = GetType(Integer)
        '
        'DataColumn2525
        '
        Me.DataColumn2525.ColumnName = "SkinColor"
        Me.DataColumn2525.DataType = GetType(Integer)
        '
        'DataColumn2526
        '
        Me.DataColumn2526.ColumnName = "SkinTexture"
        Me.DataColumn2526.DataType = GetType(Integer)
        '
        'DataColumn2527
        '
        Me.DataColumn2527.ColumnName = "FaceKitserver"
        '
        'DataColumn2528
        '
        Me.DataColumn2528.ColumnName = "HairKitserver"
        '
        'DataColumn2529
        '
        Me.DataColumn2529.ColumnName = "BootKitserver"
        '
        'DataColumn2530
        '
        Me.DataColumn2530.ColumnName = "ActiveCallname"
        Me.DataColumn2530.DataType = GetType(Boolean)
        '
        'DataColumn2531
        '
        Me.DataColumn2531.ColumnName = "Reputation"
        Me.DataColumn2531.DataType = GetType(Short)
        '
        'DataColumn2532
        '
        Me.DataColumn2532.ColumnName = "ChipBall"
        Me.DataColumn2532.DataType = GetType(Boolean)
        '
        'DataColumn2533
        '
        Me.DataColumn2533.ColumnName = "SpecialStepOver"
        Me.DataColumn2533.DataType = GetType(Boolean)
        '
        'DataColumn2534
        '
        Me.DataColumn2534.ColumnName = "CruyffTurn"
        Me.DataColumn2534.DataType = GetType(Boolean)
        '
        'DataColumn2535
        '
        Me.DataColumn2535.ColumnName = "OneFootedRoulette"
        Me.DataColumn2535.DataType = GetType(Boolean)
        '
        'DataColumn2536
        '
        Me.DataColumn2536.ColumnName = "ClassicalRoulette"
        Me.DataColumn2536.DataType = GetType(Boolean)
        '
        'DataColumn2537
        '
        Me.DataColumn2537.ColumnName = "SpecialCurling"
        Me.DataColumn2537.DataType = GetType(Boolean)
        '
        'DataColumn2538
        '
        Me.DataColumn2538.ColumnName = "S14"
        Me.DataColumn2538.DataType = GetType(Boolean)
        '
        'DataColumn2539
        '
        Me.DataColumn2539.ColumnName = "S15"
        Me.DataColumn2539.DataType = GetType(Boolean)
        '
        'DataColumn2540
        '
        Me.DataColumn2540.ColumnName = "S16"
        Me.DataColumn2540.DataType = GetType(Boolean)
        '
        'DataColumn2541
        '
        Me.DataColumn2541.ColumnName = "S17"
        Me.DataColumn2541.DataType = GetType(Boolean)
        '
        'DataColumn2542
        '
        Me.DataColumn2542.ColumnName = "S18"
        Me.DataColumn2542.DataType = GetType(Boolean)
        '
        'DataColumn2543
        '
        Me.DataColumn2543.ColumnName = "S19"
        Me.DataColumn2543.DataType = GetType(Boolean)
        '
        'DataColumn2544
        '
        Me.DataColumn2544.ColumnName = "S20"
        Me.DataColumn2544.DataType = GetType(Boolean)
        '
        'DataColumn2545
        '
        Me.DataColumn2545.ColumnName = "S21"
        Me.DataColumn2545.DataType = GetType(Boolean)
        '
        'DataColumn2546
        '
        Me.DataColumn2546.ColumnName = "S22"
        Me.DataColumn2546.DataType = GetType(Boolean)
        '
        'DataColumn2547
        '
        Me.DataColumn2547.ColumnName = "S23"
        Me.DataColumn2547.DataType = GetType(Boolean)
        '
        'DataColumn2548
        '
        Me.DataColumn2548.ColumnName = "P01"
        Me.DataColumn2548.DataType = GetType(Boolean)
        '
        'DataColumn2549
        '
        Me.DataColumn2549.ColumnName = "P02"
        Me.DataColumn2549.DataType = GetType(Boolean)
        '
        'DataColumn2550
        '
        Me.DataColumn2550.ColumnName = "P03"
        Me.DataColumn2550.DataType = GetType(Boolean)
        '
        'DataColumn2551
        '
        Me.DataColumn2551.ColumnName = "P04"
        Me.DataColumn2551.DataType = GetType(Boolean)
        '
        'DataColumn2552
        '
        Me.DataColumn2552.ColumnName = "P05"
        Me.DataColumn2552.DataType = GetType(Boolean)
        '
        'DataColumn2553
        '
        Me.DataColumn2553.ColumnName = "P06"
        Me.DataColumn2553.DataType = GetType(Boolean)
        '
        'DataColumn2554
        '
        Me.DataColumn2554.ColumnName = "P07"
        Me.DataColumn2554.DataType = GetType(Boolean)
        '
        'DataColumn2555
        '
        Me.DataColumn2555.ColumnName = "P08"
        Me.DataColumn2555.DataType = GetType(Boolean)
        '
        'DataColumn2556
        '
        Me.DataColumn2556.ColumnName = "P09"
        Me.DataColumn2556.DataType = GetType(Boolean)
        '
        'DataColumn2557
        '
        Me.DataColumn2557.ColumnName = "P10"
        Me.DataColumn2557.DataType = GetType(Boolean)
        '
        'DataColumn2558
        '
        Me.DataColumn2558.ColumnName = "P11"
        Me.DataColumn2558.DataType = GetType(Boolean)
        '
        'DataColumn2559
        '
        Me.DataColumn2559.ColumnName = "P12"
        Me.DataColumn2559.DataType = GetType(Boolean)
        '
        'DataColumn2560
        '
        Me.DataColumn2560.ColumnName = "P13"
        Me.DataColumn2560.DataType = GetType(Boolean)
        '
        'DataColumn2561
        '
        Me.DataColumn2561.ColumnName = "P14"
        Me.DataColumn2561.DataType = GetType(Boolean)
        '
        'DataColumn2562
        '
        Me.DataColumn2562.ColumnName = "P15"
        Me.DataColumn2562.DataType = GetType(Boolean)
        '
        'DataColumn2563
        '
        Me.DataColumn2563.ColumnName = "P16"
        Me.DataColumn2563.DataType = GetType(Boolean)
        '
        'DataColumn2564
        '
        Me.DataColumn2564.ColumnName = "P17"
        Me.DataColumn2564.DataType = GetType(Boolean)
        '
        'DataColumn2565
        '
        Me.DataColumn2565.ColumnName = "P18"
        Me.DataColumn2565.DataType = GetType(Boolean)
        '
        'DataColumn2566
        '
        Me.DataColumn2566.ColumnName = "P19"
        Me.DataColumn2566.DataType = GetType(Boolean)
        '
        'DataColumn2567
        '
        Me.DataColumn2567.ColumnName = "P20"
        Me.DataColumn2567.DataType = GetType(Boolean)
        '
        'DataColumn2568
        '
        Me.DataColumn2568.ColumnName = "P21"
        Me.DataColumn2568.DataType = GetType(Boolean)
        '
        'DataColumn2569
        '
        Me.DataColumn2569.ColumnName = "Attack_Level"
        Me.DataColumn2569.DataType = GetType(Short)
        '
        'DataColumn2570
        '
        Me.DataColumn2570.ColumnName = "Activation_Face"
        Me.DataColumn2570.DataType = GetType(Short)
        '
        'DataColumn2571
        '
        Me.DataColumn2571.ColumnName = "Untucked"
        Me.DataColumn2571.DataType = GetType(Boolean)
        '
        'DataColumn2572
        '
        Me.DataColumn2572.ColumnName = "Tight_kit"
        Me.DataColumn2572.DataType = GetType(Boolean)
        '
        'DataColumn2573
        '
        Me.DataColumn2573.ColumnName = "Numero_Other"
        '
        'DataColumn2574
        '
        Me.DataColumn2574.ColumnName = "Eyes_Color1"
        Me.DataColumn2574.DataType = GetType(Short)
        '
        'DataColumn2575
        '
        Me.DataColumn2575.ColumnName = "Eyes_Color2"
        Me.DataColumn2575.DataType = GetType(Short)
        '
        'DataColumn2576
        '
        Me.DataColumn2576.ColumnName = "Inners"
        Me.DataColumn2576.DataType = GetType(Boolean)
        '
        'DataColumn2577
        '
        Me.DataColumn2577.ColumnName = "HairMode"
        '
        'DataColumn2578
        '
        Me.DataColumn2578.ColumnName = "Beard_Type"
        Me.DataColumn2578.DataType = GetType(Short)
        '
        'DataColumn2579
        '
        Me.DataColumn2579.ColumnName = "Beard_Darkness"
        Me.DataColumn2579.DataType = GetType(Short)
        '
        'DataColumn2580
        '
        Me.DataColumn2580.ColumnName = "Wrinkles"
        Me.DataColumn2580.DataType = GetType(Short)
        '
        'DataColumn2581
        '
        Me.DataColumn2581.ColumnName = "Facial_Build"
        Me.DataColumn2581.DataType = GetType(Short)
        '
        'DataColumn2582
        '
        Me.DataColumn2582.ColumnName = "Jaw_Width_Height"
        Me.DataColumn2582.DataType = GetType(Short)
        '
        'DataColumn2583
        '
        Me.DataColumn2583.ColumnName = "Jaw_Width_Width"
        Me.DataColumn2583.DataType = GetType(Short)
        '
        'DataColumn2584
        '
        Me.DataColumn2584.ColumnName = "Cheekbone_Size"
        Me.DataColumn2584.DataType = GetType(Short)
        '
        'DataColumn2585
        '
        Me.DataColumn2585.ColumnName = "Cheek_Size"
        Me.DataColumn2585.DataType = GetType(Short)
        '
        'DataColumn2586
        '
        Me.DataColumn2586.ColumnName = "Face_Size"
        Me.DataColumn2586.DataType = GetType(Short)
        '
        'DataColumn2587
        '
        Me.DataColumn2587.ColumnName = "Face_Position"
        Me.DataColumn2587.DataType = GetType(Short)
        '
        'DataColumn2588
        '
        Me.DataColumn2588.ColumnName = "Forehead"
        Me.DataColumn2588.DataType = GetType(Short)
        '
        'DataColumn2589
        '
        Me.DataColumn2589.ColumnName = "Eyebrow_Shape"
        Me.DataColumn2589.DataType = GetType(Short)
        '
        'DataColumn2590
        '
        Me.DataColumn2590.ColumnName = "Eyebrow_Thickness"
        Me.DataColumn2590.DataType = GetType(Short)
        '
        'DataColumn2591
        '
        Me.DataColumn2591.ColumnName = "Eyebrow_Type"
        Me.DataColumn2591.DataType = GetType(Short)
        '
        'DataColumn2592
        '
        Me.DataColumn2592.ColumnName = "Brows_Angle"
        Me.DataColumn2592.DataType = GetType(Short)
        '
        'DataColumn2593
        '
        Me.DataColumn2593.ColumnName = "Brows_Height"
        Me.DataColumn2593.DataType = GetType(Short)
        '
        'DataColumn2594
        '
        Me.DataColumn2594.ColumnName = "Eyebrow_Spacing"
        Me.DataColumn2594.DataType = GetType(Short)
        '
        'DataColumn2595
        '
        Me.DataColumn2595.ColumnName = "Brow_Lenght"
        Me.DataColumn2595.DataType = GetType(Short)
        '
        'DataColumn2596
        '
        Me.DataColumn2596.ColumnName = "Brows_Depth_Forehead"
        Me.DataColumn2596.DataType = GetType(Short)
        '
        'DataColumn2597
        '
        Me.DataColumn2597.ColumnName = "Brows_Darkness"
        Me.DataColumn2597.DataType = GetType(Short)
        '
        'DataColumn2598
        '
        Me.DataColumn2598.ColumnName = "Eyes"
        Me.DataColumn2598.DataType = GetType(Short)
        '
        'DataColumn2599
        '
        Me.DataColumn2599.ColumnName = "Bottom_Eyelid"
        Me.DataColumn2599.DataType = GetType(Short)
        '
        'DataColumn2600
        '
        Me.DataColumn2600.ColumnName = "Eye_Shape"
        Me.DataColumn2600.DataType = GetType(Short)
        '
        'DataColumn2601
        '
        Me.DataColumn2601.ColumnName = "Eye_Size_Upper"
        Me.DataColumn2601.DataType = GetType(Short)
        '
        'DataColumn2602
        '
        Me.DataColumn2602.ColumnName = "Eye_Size_Lower"
        Me.DataColumn2602.DataType = GetType(Short)
        '
        'DataColumn2603
        '
        Me.DataColumn2603.ColumnName = "Eye_Width"
        Me.DataColumn2603.DataType = GetType(Short)
        '
        'DataColumn2604
        '
        Me.DataColumn2604.ColumnName = "Eye_Position_Height"
        Me.DataColumn2604.DataType = GetType(Short)
        '
        'DataColumn2605
        '
        Me.DataColumn2605.ColumnName = "Inner_Eye_Corner"
        Me.DataColumn2605.DataType = GetType(Short)
        '
        'DataColumn2606
        '
        Me.DataColumn2606.ColumnName = "Eye_Corner"
        Me.DataColumn2606.DataType = GetType(Short)
        '
        'DataColumn2607
        '
        Me.DataColumn2607.ColumnName = "Eyes_Depth"
        Me.DataColumn2607.DataType = GetType(Short)
        '
        'DataColumn2608
        '
        Me.DataColumn2608.ColumnName = "Eyes_Pupil_Size"
        Me.DataColumn2608.DataType = GetType(Short)
        '
        'DataColumn2609
        '
        Me.DataColumn2609.ColumnName = "Eye_Position_Distance"
        Me.DataColumn2609.DataType = GetType(Short)
        '
        'DataColumn2610
        '
        Me.DataColumn2610.ColumnName = "Eyes_Pupil_Position_Vertical"
        Me.DataColumn2610.DataType = GetType(Short)
        '
        'DataColumn2611
        '
        Me.DataColumn2611.ColumnName = "Eyes_Pupil_Position_Horizontal"
        Me.DataColumn2611.DataType = GetType(Short)
        '
        'DataColumn2612
        '
        Me.DataColumn2612.ColumnName = "Ear_Shape"
        Me.DataColumn2612.DataType = GetType(Short)
        '
        'DataColumn2613
        '
        Me.DataColumn2613.ColumnName = "Ears_Size_Lenght"
        Me.DataColumn2613.DataType = GetType(Short)
        '
        'DataColumn2614
        '
        Me.DataColumn2614.ColumnName = "Ears_Size_Width"
        Me.DataColumn2614.DataType = GetType(Short)
        '
        'DataColumn2615
        '
        Me.DataColumn2615.ColumnName = "Nose_Depth_Size1"
        Me.DataColumn2615.DataType = GetType(Short)
        '
        'DataColumn2616
        '
        Me.DataColumn2616.ColumnName = "Nose_Depth_Size2"
        Me.DataColumn2616.DataType = GetType(Short)
        '
        'DataColumn2617
        '
        Me.DataColumn2617.ColumnName = "Nasal_Bridge_Width_Lenght"
        Me.DataColumn2617.DataType = GetType(Short)
        '
        'DataColumn2618
        '
        Me.DataColumn2618.ColumnName = "Nasal_Bridge_Width_Width"
        Me.DataColumn2618.DataType = GetType(Short)
        '
        'DataColumn2619
        '
        Me.DataColumn2619.ColumnName = "Nasal_Bridge"
        Me.DataColumn2619.DataType = GetType(Short)
        '
        'DataColumn2620
        '
        Me.DataColumn2620.ColumnName = "Nose_Angle"
        Me.DataColumn2620.DataType = GetType(Short)
        '
        'DataColumn2621
        '
        Me.DataColumn2621.ColumnName = "Nostril_Shape_Angle"
        Me.DataColumn2621.DataType = GetType(Short)
        '
        'DataColumn2622
        '
        Me.DataColumn2622.ColumnName = "Nostril_Shape_Thickness"
        Me.DataColumn2622.DataType = GetType(Short)
        '
        'DataColumn2623
        '
        Me.DataColumn2623.ColumnName = "Nostril_Size"
        Me.DataColumn2623.DataType = GetType(Short)
        '
        'DataColumn2624
        '
        Me.DataColumn2624.ColumnName = "Mouth_Type"
        Me.DataColumn2624.DataType = GetType(Short)
        '
        'DataColumn2625
        '
        Me.DataColumn2625.ColumnName = "Mouth_Width"
        Me.DataColumn2625.DataType = GetType(Short)
        '
        'DataColumn2626
        '
        Me.DataColumn2626.ColumnName = "Mouth_Position"
        Me.DataColumn2626.DataType = GetType(Short)
        '
        'DataColumn2627
        '
        Me.DataColumn2627.ColumnName = "Mouth_Depth_Lip_Protusion"
        Me.DataColumn2627.DataType = GetType(Short)
        '
        'DataColumn2628
        '
        Me.DataColumn2628.ColumnName = "Mouth_Depth"
        Me.DataColumn2628.DataType = GetType(Short)
        '
        'DataColumn2629
        '
        Me.DataColumn2629.ColumnName = "Mouth_Upper_Lip_Thickness"
        Me.DataColumn2629.DataType = GetType(Short)
        '
        'DataColumn2630
        '
        Me.DataColumn2630.ColumnName = "Mouth_Upper_Lip_Shape"
        Me.DataColumn2630.DataType = GetType(Short)
        '
        'DataColumn2631
        '
        Me.DataColumn2631.ColumnName = "Mouth_Lower_Lip_Thickness"
        Me.DataColumn2631.DataType = GetType(Short)
        '
        'DataColumn2632
        '
        Me.DataColumn2632.ColumnName = "Mouth_Lower_Lip_Shape"
        Me.DataColumn2632.DataType = GetType(Short)
        '
        'DataColumn2633
        '
        Me.DataColumn2633.ColumnName = "Mouth_Shape"
        Me.DataColumn2633.DataType = GetType(Short)
        '
        'DataColumn2634
        '
        Me.DataColumn2634.ColumnName = "Jaw_Lenght"
        Me.DataColumn2634.DataType = GetType(Short)
        '
        'DataColumn2635
        '
        Me.DataColumn2635.ColumnName = "Jaw_Width"
        Me.DataColumn2635.DataType = GetType(Short)
        '
        'DataColumn2636
        '
        Me.DataColumn2636.ColumnName = "Jaw_Depth"
        Me.DataColumn2636.DataType = GetType(Short)
        '
        'DataColumn2637
        '
        Me.DataColumn2637.ColumnName = "Hair_Color1_R"
        Me.DataColumn2637.DataType = GetType(UShort)
        '
        'DataColumn2638
        '
        Me.DataColumn2638.ColumnName = "Hair_Color2_G"
        Me.DataColumn2638.DataType = GetType(UShort)
        '
        'DataColumn2639
        '
        Me.DataColumn2639.ColumnName = "Hair_Color3_B"
        Me.DataColumn2639.DataType = GetType(UShort)
        '
        'DataColumn2640
        '
        Me.DataColumn2640.Caption = "Accessory_Hair_Color1_R"
        Me.DataColumn2640.ColumnName = "Accessory_Hair_Color1_R"
        Me.DataColumn2640.DataType = GetType(UShort)
        '
        'DataColumn2641
        '
        Me.DataColumn2641.ColumnName = "Accessory_Hair_Color2_G"
        Me.DataColumn2641.DataType = GetType(UShort)
        '
        'DataColumn2642
        '
        Me.DataColumn2642.ColumnName = "Accessory_Hair_Color3_B"
        Me.DataColumn2642.DataType = GetType(UShort)
        '
        'DataColumn2643
        '
        Me.DataColumn2643.ColumnName = "Beard_Color1_R"
        Me.DataColumn2643.DataType = GetType(UShort)
        '
        'DataColumn2644
        '
        Me.DataColumn2644.ColumnName = "Beard_Color2_G"
        Me.DataColumn2644.DataType = GetType(UShort)
        '
        'DataColumn2645
        '
        Me.DataColumn2645.ColumnName = "Beard_Color3_B"
        Me.DataColumn2645.DataType = GetType(UShort)
        '
        'DataColumn2646
        '
        Me.DataColumn2646.ColumnName = "Eyebrow_Color1_R"
        Me.DataColumn2646.DataType = GetType(UShort)
        '
        'DataColumn2647
        '
        Me.DataColumn2647.ColumnName = "Eyebrow_Color2_G"
        Me.DataColumn2647.DataType = GetType(UShort)
        '
        'DataColumn2648
        '
        Me.DataColumn2648.ColumnName = "Eyebrow_Color3_B"
        Me.DataColumn2648.DataType = GetType(UShort)
        '
        'DataColumn2649
        '
        Me.DataColumn2649.ColumnName = "Fake_ID"
        Me.DataColumn2649.DataType = GetType(UInteger)
        '
        'DataColumn2650
        '
        Me.DataColumn2650.ColumnName = "First_ID"
        Me.DataColumn2650.DataType = GetType(UInteger)
        '
        'DataColumn3052
        '
        Me.DataColumn3052.ColumnName = "CF"
        Me.DataColumn3052.DataType = GetType(Boolean)
        '
        'DataColumn3053
        '
        Me.DataColumn3053.ColumnName = "LWF"
        Me.DataColumn3053.DataType = GetType(Boolean)
        '
        'DataColumn3070
        '
        Me.DataColumn3070.ColumnName = "H21"
        Me.DataColumn3070.DataType = GetType(Boolean)
        '
        'DataColumn3071
        '
        Me.DataColumn3071.ColumnName = "H22"
        Me.DataColumn3071.DataType = GetType(Boolean)
        '
        'DataColumn3072
        '
        Me.DataColumn3072.ColumnName = "H23"
        Me.DataColumn3072.DataType = GetType(Boolean)
        '
        'DataColumn3073
        '
        Me.DataColumn3073.ColumnName = "S01"
        Me.DataColumn3073.DataType = GetType(Boolean)
        '
        'DataColumn3074
        '
        Me.DataColumn3074.ColumnName = "S02"
        Me.DataColumn3074.DataType = GetType(Boolean)
        '
        'DataColumn3075
        '
        Me.DataColumn3075.ColumnName = "S03"
        Me.DataColumn3075.DataType = GetType(Boolean)
        '
        'DataColumn3076
        '
        Me.DataColumn3076.ColumnName = "S04"
        Me.DataColumn3076.DataType = GetType(Boolean)
        '
        'DataColumn3077
        '
        Me.DataColumn3077.ColumnName = "S05"
        Me.DataColumn3077.DataType = GetType(Boolean)
        '
        'DataColumn3078
        '
        Me.DataColumn3078.ColumnName = "S06"
        Me.DataColumn3078.DataType = GetType(Boolean)
        '
        'DataColumn3079
        '
        Me.DataColumn3079.ColumnName = "S07"
        Me.DataColumn3079.DataType = GetType(Boolean)
        '
        'DataColumn3080
        '
        Me.DataColumn3080.ColumnName = "S08"
        Me.DataColumn3080.DataType = GetType(Boolean)
        '
        'DataColumn3081
        '
        Me.DataColumn3081.ColumnName = "S09"
        Me.DataColumn3081.DataType = GetType(Boolean)
        '
        'DataColumn3082
        '
        Me.DataColumn3082.ColumnName = "S10"
        Me.DataColumn3082.DataType = GetType(Boolean)
        '
        'DataColumn3083
        '
        Me.DataColumn3083.ColumnName = "S11"
        Me.DataColumn3083.DataType = GetType(Boolean)
        '
        'DataColumn3084
        '
        Me.DataColumn3084.ColumnName = "S12"
        Me.DataColumn3084.DataType = GetType(Boolean)
        '
        'DataColumn3085
        '
        Me.DataColumn3085.ColumnName = "S13"
        Me.DataColumn3085.DataType = GetType(Boolean)
        '
        'DataColumn2963
        '
        Me.DataColumn2963.ColumnName = "Jaw_Neck_Line"
        Me.DataColumn2963.DataType = GetType(Integer)
        '
        'DataColumn2956
        '
        Me.DataColumn2956.ColumnName = "Japanese_Name"
        '
        'Table_Teams_2012_OF2
        '
        Me.Table_Teams_2012_OF2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2651, Me.DataColumn2652, Me.DataColumn2654, Me.DataColumn2655, Me.DataColumn2656, Me.DataColumn2657, Me.DataColumn2658, Me.DataColumn2659, Me.DataColumn2660, Me.DataColumn2661, Me.DataColumn2662, Me.DataColumn2663, Me.DataColumn2664, Me.DataColumn2665, Me.DataColumn2666, Me.DataColumn2667, Me.DataColumn2668, Me.DataColumn2669, Me.DataColumn2670, Me.DataColumn2671, Me.DataColumn2672, Me.DataColumn2673, Me.DataColumn2674, Me.DataColumn2675, Me.DataColumn2676, Me.DataColumn2677, Me.DataColumn2678, Me.DataColumn2679, Me.DataColumn2680, Me.DataColumn2681, Me.DataColumn2682, Me.DataColumn2683, Me.DataColumn2684, Me.DataColumn2685, Me.DataColumn2686, Me.DataColumn2687, Me.DataColumn2688, Me.DataColumn2689, Me.DataColumn2690, Me.DataColumn2691, Me.DataColumn2692, Me.DataColumn2693, Me.DataColumn2694, Me.DataColumn2695, Me.DataColumn2696, Me.DataColumn2697, Me.DataColumn2698, Me.DataColumn2699, Me.DataColumn2700, Me.DataColumn2701, Me.DataColumn2702, Me.DataColumn2703, Me.DataColumn2704, Me.DataColumn2705, Me.DataColumn2706, Me.DataColumn2707, Me.DataColumn2708, Me.DataColumn2709, Me.DataColumn2710, Me.DataColumn2711, Me.DataColumn2712, Me.DataColumn2713, Me.DataColumn2714, Me.DataColumn2715, Me.DataColumn2716, Me.DataColumn2717, Me.DataColumn2718, Me.DataColumn2719, Me.DataColumn2720, Me.DataColumn2721, Me.DataColumn2722, Me.DataColumn2723, Me.DataColumn2724, Me.DataColumn2725, Me.DataColumn2726, Me.DataColumn2727, Me.DataColumn2728, Me.DataColumn2729, Me.DataColumn2730, Me.DataColumn2731, Me.DataColumn2732, Me.DataColumn2733, Me.DataColumn2734, Me.DataColumn2735, Me.DataColumn2736, Me.DataColumn2737, Me.DataColumn2738, Me.DataColumn2739, Me.DataColumn2740, Me.DataColumn2741, Me.DataColumn2742, Me.DataColumn2743, Me.DataColumn2744, Me.DataColumn2745, Me.DataColumn2746, Me.DataColumn2747, Me.DataColumn2748, Me.DataColumn2749, Me.DataColumn2750, Me.DataColumn2751, Me.DataColumn2752, Me.DataColumn2753, Me.DataColumn2754, Me.DataColumn2755, Me.DataColumn2756, Me.DataColumn2757, Me.DataColumn2758, Me.DataColumn2759, Me.DataColumn2760, Me.DataColumn2761, Me.DataColumn2762, Me.DataColumn2763, Me.DataColumn2764, Me.DataColumn2765, Me.DataColumn2766, Me.DataColumn2767, Me.DataColumn2768, Me.DataColumn2769, Me.DataColumn2770, Me.DataColumn2771, Me.DataColumn2772, Me.DataColumn2773, Me.DataColumn2774, Me.DataColumn2775, Me.DataColumn2776, Me.DataColumn2777, Me.DataColumn2778, Me.DataColumn2779, Me.DataColumn2780, Me.DataColumn2781, Me.DataColumn2782, Me.DataColumn2783, Me.DataColumn2784, Me.DataColumn2785, Me.DataColumn2786, Me.DataColumn2787, Me.DataColumn2788, Me.DataColumn2789, Me.DataColumn2790, Me.DataColumn2791, Me.DataColumn2792, Me.DataColumn2793, Me.DataColumn2794, Me.DataColumn2795, Me.DataColumn2796, Me.DataColumn2797, Me.DataColumn2798, Me.DataColumn2799, Me.DataColumn2800, Me.DataColumn2801, Me.DataColumn2802, Me.DataColumn2803, Me.DataColumn2804, Me.DataColumn2805, Me.DataColumn2806, Me.DataColumn2807, Me.DataColumn2808, Me.DataColumn2809, Me.DataColumn2810, Me.DataColumn2811, Me.DataColumn2812, Me.DataColumn2813, Me.DataColumn2814, Me.DataColumn2815, Me.DataColumn2816, Me.DataColumn2817, Me.DataColumn2818, Me.DataColumn2653, Me.DataColumn4045, Me.DataColumn4046, Me.DataColumn4047})
        Me.Table_Teams_2012_OF2.TableName = "Table_Teams_2012_OF2"
        '
        'DataColumn2651
        '
        Me.DataColumn2651.ColumnName = "Index"
        Me.DataColumn2651.DataType = GetType(Short)
        '
        'DataColumn2652
        '
        Me.DataColumn2652.ColumnName = "TeamName1"
        '
        'DataColumn2654
        '
        Me.DataColumn2654.ColumnName = "TeamAbrev"
        '
        'DataColumn2655
        '
        Me.DataColumn2655.ColumnName = "Stadium"
        Me.DataColumn2655.DataType = GetType(Integer)
        '
        'DataColumn2656
        '
        Me.DataColumn2656.ColumnName = "Chants"
        Me.DataColumn2656.DataType = GetType(Short)
        '
        'DataColumn2657
        '
        Me.DataColumn2657.ColumnName = "Flags"
        Me.DataColumn2657.DataType = GetType(Short)
        '
        'DataColumn2658
        '
        Me.DataColumn2658.ColumnName = "SlotFlag"
        Me.DataColumn2658.DataType = GetType(Short)
        '
        'DataColumn2659
        '
        Me.DataColumn2659.ColumnName = "ActivChant"
        Me.DataColumn2659.DataType = GetType(Boolean)
        '
        'DataColumn2660
        '
        Me.DataColumn2660.ColumnName = "Color1"
        '
        'DataColumn2661
        '
        Me.DataColumn2661.ColumnName = "Color2"
        '
        'DataColumn2662
        '
        Me.DataColumn2662.ColumnName = "Color3"
        '
        'DataColumn2663
        '
        Me.DataColumn2663.ColumnName = "ColorFlag"
        '
        'DataColumn2664
        '
        Me.DataColumn2664.ColumnName = "HomeStadium"
        '
        'DataColumn2665
        '
        Me.DataColumn2665.ColumnName = "Built"
        '
        'DataColumn2666
        '
        Me.DataColumn2666.ColumnName = "Capacity"
        '
        'DataColumn2667
        '
        Me.DataColumn2667.ColumnName = "City"
        '
        'DataColumn2668
        '
        Me.DataColumn2668.ColumnName = "HomeBall"
        '
        'DataColumn2669
        '
        Me.DataColumn2669.ColumnName = "GKHomeLoc"
        Me.DataColumn2669.DataType = GetType(Short)
        '
        'DataColumn2670
        '
        Me.DataColumn2670.ColumnName = "GKAwayLoc"
        Me.DataColumn2670.DataType = GetType(Short)
        '
        'DataColumn2671
        '
        Me.DataColumn2671.ColumnName = "PlHomeLoc"
        Me.DataColumn2671.DataType = GetType(Short)
        '
        'DataColumn2672
        '
        Me.DataColumn2672.ColumnName = "PlAwayLoc"
        Me.DataColumn2672.DataType = GetType(Short)
        '
        'DataColumn2673
        '
        Me.DataColumn2673.ColumnName = "ActivGKHome"
        Me.DataColumn2673.DataType = GetType(Short)
        '
        'DataColumn2674
        '
        Me.DataColumn2674.ColumnName = "ActivGKAway"
        Me.DataColumn2674.DataType = GetType(Short)
        '
        'DataColumn2675
        '
        Me.DataColumn2675.ColumnName = "ActivPlHOme"
        Me.DataColumn2675.DataType = GetType(Short)
        '
        'DataColumn2676
        '
        Me.DataColumn2676.ColumnName = "ActivPlAway"
        Me.DataColumn2676.DataType = GetType(Short)
        '
        'DataColumn2677
        '
        Me.DataColumn2677.ColumnName = "ID_Kits"
        Me.DataColumn2677.DataType = GetType(UShort)
        '
        'DataColumn2678
        '
        Me.DataColumn2678.ColumnName = "ID_Rosters"
        Me.DataColumn2678.DataType = GetType(UShort)
        '
        'DataColumn2679
        '
        Me.DataColumn2679.ColumnName = "ActivID1"
        Me.DataColumn2679.DataType = GetType(Short)
        '
        'DataColumn2680
        '
        Me.DataColumn2680.ColumnName = "ActivID22"
        Me.DataColumn2680.DataType = GetType(Short)
        '
        'DataColumn2681
        '
        Me.DataColumn2681.ColumnName = "IDLogo"
        Me.DataColumn2681.DataType = GetType(Integer)
        '
        'DataColumn2682
        '
        Me.DataColumn2682.ColumnName = "GKHome3DModel"
        Me.DataColumn2682.DataType = GetType(UShort)
        '
        'DataColumn2683
        '
        Me.DataColumn2683.ColumnName = "GKHomeCollar"
        Me.DataColumn2683.DataType = GetType(Short)
        '
        'DataColumn2684
        '
        Me.DataColumn2684.ColumnName = "GKHomeFlag"
        Me.DataColumn2684.DataType = GetType(Boolean)
        '
        'DataColumn2685
        '
        Me.DataColumn2685.ColumnName = "GKHomeBackNameLoc"
        Me.DataColumn2685.DataType = GetType(Short)
        '
        'DataColumn2686
        '
        Me.DataColumn2686.ColumnName = "GKHomeNameShape"
        Me.DataColumn2686.DataType = GetType(Short)
        '
        'DataColumn2687
        '
        Me.DataColumn2687.ColumnName = "GKHomeShortNumPos"
        Me.DataColumn2687.DataType = GetType(Short)
        '
        'DataColumn2688
        '
        Me.DataColumn2688.ColumnName = "GKHomeFrontNumPos"
        Me.DataColumn2688.DataType = GetType(Short)
        '
        'DataColumn2689
        '
        Me.DataColumn2689.ColumnName = "GKHomeShirtColor"
        '
        'DataColumn2690
        '
        Me.DataColumn2690.ColumnName = "PlHome3DModel"
        Me.DataColumn2690.DataType = GetType(UShort)
        '
        'DataColumn2691
        '
        Me.DataColumn2691.Caption = "PlHomeCollar"
        Me.DataColumn2691.ColumnName = "PlHomeCollar"
        Me.DataColumn2691.DataType = GetType(Short)
        '
        'DataColumn2692
        '
        Me.DataColumn2692.ColumnName = "PlHomeFlag"
        Me.DataColumn2692.DataType = GetType(Boolean)
        '
        'DataColumn2693
        '
        Me.DataColumn2693.ColumnName = "PlHomeBackNameLoc"
        Me.DataColumn2693.DataType = GetType(Short)
        '
        'DataColumn2694
        '
        Me.DataColumn2694.ColumnName = "PlHomeNameShape"
        Me.DataColumn2694.DataType = GetType(Short)
        '
        'DataColumn2695
        '
        Me.DataColumn2695.ColumnName = "PlHomeShortNumPos"
        Me.DataColumn2695.DataType = GetType(Short)
        '
        'DataColumn2696
        '
        Me.DataColumn2696.ColumnName = "PlHomeFrontNumPos"
        Me.DataColumn2696.DataType = GetType(Short)
        '
        'DataColumn2697
        '
        Me.DataColumn2697.ColumnName = "PlHomeShirtColor"
        '
        'DataColumn2698
        '
        Me.DataColumn2698.ColumnName = "GKAway3DModel"
        Me.DataColumn2698.DataType = GetType(UShort)
        '
        'DataColumn2699
        '
        Me.DataColumn2699.ColumnName = "GKAwayCollar"
        Me.DataColumn2699.DataType = GetType(Short)
        '
        'DataColumn2700
        '
        Me.DataColumn2700.ColumnName = "GKAwayFlag"
        Me.DataColumn2700.DataType = GetType(Boolean)
        '
        'DataColumn2701
        '
        Me.DataColumn2701.ColumnName = "GKAwayBackNameLoc"
        Me.DataColumn2701.DataType = GetType(Short)
        '
        'DataColumn2702
        '
        Me.DataColumn2702.ColumnName = "GKAwayNameShape"
        Me.DataColumn2702.DataType = GetType(Short)
        '
        'DataColumn2703
        '
        Me.DataColumn2703.ColumnName = "GKAwayShortNumPos"
        Me.DataColumn2703.DataType = GetType(Short)
        '
        'DataColumn2704
        '
        Me.DataColumn2704.ColumnName = "GKAwayFrontNumPos"
        Me.DataColumn2704.DataType = GetType(Short)
        '
        'DataColumn2705
        '
        Me.DataColumn2705.ColumnName = "GKAwayShirtColor"
        '
        'DataColumn2706
        '
        Me.DataColumn2706.ColumnName = "PlAway3DModel"
        Me.DataColumn2706.DataType = GetType(UShort)
        '
        'DataColumn2707
        '
        Me.DataColumn2707.ColumnName = "PlAwayCollar"
        Me.DataColumn2707.DataType = GetType(Short)
        '
        'DataColumn2708
        '
        Me.DataColumn2708.ColumnName = "PlAwayFlag"
        Me.DataColumn2708.DataType = GetType(Boolean)
        '
        'DataColumn2709
        '
        Me.DataColumn2709.ColumnName = "PlAwayBackNameLoc"
        Me.DataColumn2709.DataType = GetType(Short)
        '
        'DataColumn2710
        '
        Me.DataColumn2710.ColumnName = "PlAwayNameShape"
        Me.DataColumn2710.DataType = GetType(Short)
        '
        'DataColumn2711
        '
        Me.DataColumn2711.ColumnName = "PlAwayShortNumPos"
        Me.DataColumn2711.DataType = GetType(Short)
        '
        'DataColumn2712
        '
        Me.DataColumn2712.ColumnName = "PlAwayFrontNumPos"
        Me.DataColumn2712.DataType = GetType(Short)
        '
        'DataColumn2713
        '
        Me.DataColumn2713.ColumnName = "PlAwayShirtColor"
        '
        'DataColumn2714
        '
        Me.DataColumn2714.ColumnName = "ID3"
        Me.DataColumn2714.DataType = GetType(UShort)
        '
        'DataColumn2715
        '
        Me.DataColumn2715.ColumnName = "ID"
        Me.DataColumn2715.DataType = GetType(UShort)
        '
        'DataColumn2716
        '
        Me.DataColumn2716.ColumnName = "GKHomeSleeve"
        Me.DataColumn2716.DataType = GetType(Short)
        '
        'DataColumn2717
        '
        Me.DataColumn2717.ColumnName = "PlHomeSleeve"
        Me.DataColumn2717.DataType = GetType(Short)
        '
        'DataColumn2718
        '
        Me.DataColumn2718.ColumnName = "GKAwaySleeve"
        Me.DataColumn2718.DataType = GetType(Short)
        '
        'DataColumn2719
        '
        Me.DataColumn2719.ColumnName = "PlAwaySleeve"
        Me.DataColumn2719.DataType = GetType(Short)
        '
        'DataColumn2720
        '
        Me.DataColumn2720.ColumnName = "TeamName_French"
        '
        'DataColumn2721
        '
        Me.DataColumn2721.ColumnName = "TeamName_German"
        '
        'DataColumn2722
        '
        Me.DataColumn2722.ColumnName = "TeamName_Italian"
        '
        'DataColumn2723
        '
        Me.DataColumn2723.ColumnName = "TeamName_Spanish"
        '
        'DataColumn2724
        '
        Me.DataColumn2724.ColumnName = "TeamName_Portugues"
        '
        'DataColumn2725
        '
        Me.DataColumn2725.ColumnName = "TeamName_Japanese"
        '
        'DataColumn2726
        '
        Me.DataColumn2726.ColumnName = "TeamName_Korean"
        '
        'DataColumn2727
        '
        Me.DataColumn2727.ColumnName = "TeamName_Chinese"
        '
        'DataColumn2728
        '
        Me.DataColumn2728.ColumnName = "TeamName_USA"
        '
        'DataColumn2729
        '
        Me.DataColumn2729.ColumnName = "TeamName_Polish"
        '
        'DataColumn2730
        '
        Me.DataColumn2730.ColumnName = "TeamName_Mexican"
        '
        'DataColumn2731
        '
        Me.DataColumn2731.ColumnName = "TeamName_Russian"
        '
        'DataColumn2732
        '
        Me.DataColumn2732.ColumnName = "TeamName_Greek"
        '
        'DataColumn2733
        '
        Me.DataColumn2733.ColumnName = "TeamName_Swedish"
        '
        'DataColumn2734
        '
        Me.DataColumn2734.ColumnName = "TeamName_Dutch"
        '
        'DataColumn2735
        '
        Me.DataColumn2735.ColumnName = "Red_1"
        Me.DataColumn2735.DataType = GetType(Short)
        '
        'DataColumn2736
        '
        Me.DataColumn2736.ColumnName = "Green_1"
        Me.DataColumn2736.DataType = GetType(Short)
        '
        'DataColumn2737
        '
        Me.DataColumn2737.ColumnName = "Blue_1"
        Me.DataColumn2737.DataType = GetType(Short)
        '
        'DataColumn2738
        '
        Me.DataColumn2738.ColumnName = "Offset_Banner"
        '
    End Sub

End Class
