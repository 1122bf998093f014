Imports System.IO
Imports System.Windows.Forms.DataVisualization.Charting
Imports PES2013Lib
Imports PES2012Lib
Imports System.Threading.Thread
Imports PESLib.Player
Imports PES2011Lib
Imports PES2010Lib
Imports PES2009Lib
Imports PES2008Lib


Partial Public Class Main_2013_Form
    Inherits FormExtended

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart18()
        '
        'DataTable15
        '
        Me.DataTable15.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1553, Me.DataColumn1554, Me.DataColumn1555, Me.DataColumn1556, Me.DataColumn1557, Me.DataColumn1558, Me.DataColumn1559, Me.DataColumn1560, Me.DataColumn1561, Me.DataColumn1562, Me.DataColumn1563, Me.DataColumn1564, Me.DataColumn1565, Me.DataColumn1566, Me.DataColumn1567, Me.DataColumn1568, Me.DataColumn1569, Me.DataColumn1570, Me.DataColumn1571, Me.DataColumn1572, Me.DataColumn1573, Me.DataColumn1574, Me.DataColumn1575, Me.DataColumn1576, Me.DataColumn1577, Me.DataColumn1578, Me.DataColumn1579, Me.DataColumn1580, Me.DataColumn1581, Me.DataColumn1582, Me.DataColumn1583, Me.DataColumn1584, Me.DataColumn1585, Me.DataColumn1586, Me.DataColumn1587, Me.DataColumn1588, Me.DataColumn1589, Me.DataColumn1590, Me.DataColumn1591, Me.DataColumn1592, Me.DataColumn1593, Me.DataColumn1594, Me.DataColumn1595, Me.DataColumn1596, Me.DataColumn1597, Me.DataColumn1598, Me.DataColumn1599, Me.DataColumn1600, Me.DataColumn1601, Me.DataColumn1602, Me.DataColumn1603, Me.DataColumn1604, Me.DataColumn1605, Me.DataColumn1606, Me.DataColumn1607, Me.DataColumn1608, Me.DataColumn1609, Me.DataColumn1610, Me.DataColumn1611, Me.DataColumn1612})
        Me.DataTable15.TableName = "TableFormationTmp2"
        '
        'DataColumn1553
        '
        Me.DataColumn1553.ColumnName = "Nom"
        '
        'DataColumn1554
        '
        Me.DataColumn1554.ColumnName = "N°"
        Me.DataColumn1554.DataType = GetType(Short)
        '
        'DataColumn1555
        '
        Me.DataColumn1555.ColumnName = "IDJoueur"
        Me.DataColumn1555.DataType = GetType(Integer)
        '
        'DataColumn1556
        '
        Me.DataColumn1556.ColumnName = "Index"
        Me.DataColumn1556.DataType = GetType(Short)
        '
        'DataColumn1557
        '
        Me.DataColumn1557.ColumnName = "IDLigne"
        Me.DataColumn1557.DataType = GetType(Short)
        '
        'DataColumn1558
        '
        Me.DataColumn1558.ColumnName = "PositionEnre"
        '
        'DataColumn1559
        '
        Me.DataColumn1559.ColumnName = "PlayerPositionX"
        Me.DataColumn1559.DataType = GetType(Short)
        '
        'DataColumn1560
        '
        Me.DataColumn1560.ColumnName = "PlayerPositionY"
        Me.DataColumn1560.DataType = GetType(Short)
        '
        'DataColumn1561
        '
        Me.DataColumn1561.ColumnName = "PlayerPosition"
        Me.DataColumn1561.DataType = GetType(Short)
        '
        'DataColumn1562
        '
        Me.DataColumn1562.ColumnName = "AttackArrow"
        Me.DataColumn1562.DataType = GetType(Short)
        '
        'DataColumn1563
        '
        Me.DataColumn1563.ColumnName = "Defence"
        Me.DataColumn1563.DataType = GetType(Short)
        '
        'DataColumn1564
        '
        Me.DataColumn1564.ColumnName = "Marking"
        Me.DataColumn1564.DataType = GetType(Short)
        '
        'DataColumn1565
        '
        Me.DataColumn1565.ColumnName = "PlayerPositionXPA"
        Me.DataColumn1565.DataType = GetType(Short)
        '
        'DataColumn1566
        '
        Me.DataColumn1566.ColumnName = "PlayerPositionYPA"
        Me.DataColumn1566.DataType = GetType(Short)
        '
        'DataColumn1567
        '
        Me.DataColumn1567.ColumnName = "PlayerPositionPA"
        Me.DataColumn1567.DataType = GetType(Short)
        '
        'DataColumn1568
        '
        Me.DataColumn1568.ColumnName = "AttackArrowPA"
        Me.DataColumn1568.DataType = GetType(Short)
        '
        'DataColumn1569
        '
        Me.DataColumn1569.ColumnName = "DefencePA"
        Me.DataColumn1569.DataType = GetType(Short)
        '
        'DataColumn1570
        '
        Me.DataColumn1570.ColumnName = "MarkingPA"
        Me.DataColumn1570.DataType = GetType(Short)
        '
        'DataColumn1571
        '
        Me.DataColumn1571.ColumnName = "PlayerPositionXPB"
        Me.DataColumn1571.DataType = GetType(Short)
        '
        'DataColumn1572
        '
        Me.DataColumn1572.ColumnName = "PlayerPositionYPB"
        Me.DataColumn1572.DataType = GetType(Short)
        '
        'DataColumn1573
        '
        Me.DataColumn1573.ColumnName = "PlayerPositionPB"
        Me.DataColumn1573.DataType = GetType(Short)
        '
        'DataColumn1574
        '
        Me.DataColumn1574.ColumnName = "AttackArrowPB"
        Me.DataColumn1574.DataType = GetType(Short)
        '
        'DataColumn1575
        '
        Me.DataColumn1575.ColumnName = "DefencePB"
        Me.DataColumn1575.DataType = GetType(Short)
        '
        'DataColumn1576
        '
        Me.DataColumn1576.ColumnName = "MarkingPB"
        Me.DataColumn1576.DataType = GetType(Short)
        '
        'DataColumn1577
        '
        Me.DataColumn1577.ColumnName = "FKL"
        Me.DataColumn1577.DataType = GetType(Short)
        '
        'DataColumn1578
        '
        Me.DataColumn1578.ColumnName = "FKS"
        Me.DataColumn1578.DataType = GetType(Short)
        '
        'DataColumn1579
        '
        Me.DataColumn1579.ColumnName = "FK2"
        Me.DataColumn1579.DataType = GetType(Short)
        '
        'DataColumn1580
        '
        Me.DataColumn1580.ColumnName = "CKL"
        Me.DataColumn1580.DataType = GetType(Short)
        '
        'DataColumn1581
        '
        Me.DataColumn1581.ColumnName = "CKR"
        Me.DataColumn1581.DataType = GetType(Short)
        '
        'DataColumn1582
        '
        Me.DataColumn1582.ColumnName = "Pen"
        Me.DataColumn1582.DataType = GetType(Short)
        '
        'DataColumn1583
        '
        Me.DataColumn1583.ColumnName = "Cap"
        Me.DataColumn1583.DataType = GetType(Short)
        '
        'DataColumn1584
        '
        Me.DataColumn1584.ColumnName = "GamePlanB"
        Me.DataColumn1584.DataType = GetType(Short)
        '
        'DataColumn1585
        '
        Me.DataColumn1585.ColumnName = "GamePlanA"
        Me.DataColumn1585.DataType = GetType(Short)
        '
        'DataColumn1586
        '
        Me.DataColumn1586.ColumnName = "GamePlanX"
        Me.DataColumn1586.DataType = GetType(Short)
        '
        'DataColumn1587
        '
        Me.DataColumn1587.ColumnName = "GamePlanY"
        Me.DataColumn1587.DataType = GetType(Short)
        '
        'DataColumn1588
        '
        Me.DataColumn1588.ColumnName = "JoueurMontantAttaque"
        Me.DataColumn1588.DataType = GetType(Short)
        '
        'DataColumn1589
        '
        Me.DataColumn1589.ColumnName = "ModifierPlanJeu"
        Me.DataColumn1589.DataType = GetType(Short)
        '
        'DataColumn1590
        '
        Me.DataColumn1590.ColumnName = "ChgtAD"
        Me.DataColumn1590.DataType = GetType(Short)
        '
        'DataColumn1591
        '
        Me.DataColumn1591.ColumnName = "LigneArriereN"
        Me.DataColumn1591.DataType = GetType(Short)
        '
        'DataColumn1592
        '
        Me.DataColumn1592.ColumnName = "HorsJeuN"
        Me.DataColumn1592.DataType = GetType(Short)
        '
        'DataColumn1593
        '
        Me.DataColumn1593.ColumnName = "LigneArriereA"
        Me.DataColumn1593.DataType = GetType(Short)
        '
        'DataColumn1594
        '
        Me.DataColumn1594.ColumnName = "HorsJeuA"
        Me.DataColumn1594.DataType = GetType(Short)
        '
        'DataColumn1595
        '
        Me.DataColumn1595.ColumnName = "LigneArriereB"
        Me.DataColumn1595.DataType = GetType(Short)
        '
        'DataColumn1596
        '
        Me.DataColumn1596.ColumnName = "HorsJeuB"
        Me.DataColumn1596.DataType = GetType(Short)
        '
        'DataColumn1597
        '
        Me.DataColumn1597.ColumnName = "OverlapCB"
        Me.DataColumn1597.DataType = GetType(Short)
        '
        'DataColumn1598
        '
        Me.DataColumn1598.ColumnName = "JoueurMontantAttaque2"
        Me.DataColumn1598.DataType = GetType(Short)
        '
        'DataColumn1599
        '
        Me.DataColumn1599.ColumnName = "JoueurMontantAttaque3"
        Me.DataColumn1599.DataType = GetType(Short)
        '
        'DataColumn1600
        '
        Me.DataColumn1600.ColumnName = "GK"
        '
        'DataColumn1601
        '
        Me.DataColumn1601.ColumnName = "SWP"
        '
        'DataColumn1602
        '
        Me.DataColumn1602.ColumnName = "CB"
        '
        'DataColumn1603
        '
        Me.DataColumn1603.ColumnName = "SB"
        '
        'DataColumn1604
        '
        Me.DataColumn1604.ColumnName = "DMF"
        '
        'DataColumn1605
        '
        Me.DataColumn1605.ColumnName = "WB"
        '
        'DataColumn1606
        '
        Me.DataColumn1606.ColumnName = "CMF"
        '
        'DataColumn1607
        '
        Me.DataColumn1607.ColumnName = "SMF"
        '
        'DataColumn1608
        '
        Me.DataColumn1608.ColumnName = "AMF"
        '
        'DataColumn1609
        '
        Me.DataColumn1609.ColumnName = "WF"
        '
        'DataColumn1610
        '
        Me.DataColumn1610.ColumnName = "SS"
        '
        'DataColumn1611
        '
        Me.DataColumn1611.ColumnName = "CF"
        '
        'DataColumn1612
        '
        Me.DataColumn1612.ColumnName = "PlayerOrder"
        Me.DataColumn1612.DataType = GetType(Short)
        '
        'TableFormationListPlayer_OF2
        '
        Me.TableFormationListPlayer_OF2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1613, Me.DataColumn1614, Me.DataColumn1615, Me.DataColumn1616})
        Me.TableFormationListPlayer_OF2.TableName = "TableFormationListPlayer"
        '
        'DataColumn1613
        '
        Me.DataColumn1613.ColumnName = "IDJoueur"
        '
        'DataColumn1614
        '
        Me.DataColumn1614.ColumnName = "Index"
        '
        'DataColumn1615
        '
        Me.DataColumn1615.ColumnName = "IDLigne"
        Me.DataColumn1615.DataType = GetType(Short)
        '
        'DataColumn1616
        '
        Me.DataColumn1616.ColumnName = "N°"
        '
        'DataTable17
        '
        Me.DataTable17.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1617, Me.DataColumn1618, Me.DataColumn1619})
        Me.DataTable17.Constraints.AddRange(New System.Data.Constraint() {New System.Data.UniqueConstraint("Constraint1", New String() {"ID"}, True)})
        Me.DataTable17.PrimaryKey = New System.Data.DataColumn() {Me.DataColumn1617}
        Me.DataTable17.TableName = "TableNationalite"
        '
        'DataColumn1617
        '
        Me.DataColumn1617.AllowDBNull = False
        Me.DataColumn1617.ColumnName = "ID"
        Me.DataColumn1617.DataType = GetType(UShort)
        '
        'DataColumn1618
        '
        Me.DataColumn1618.ColumnName = "Nationalite"
        '
        'DataColumn1619
        '
        Me.DataColumn1619.ColumnName = "ID2"
        Me.DataColumn1619.DataType = GetType(UShort)
        '
        'DataTable18
        '
        Me.DataTable18.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1620, Me.DataColumn1621, Me.DataColumn1622})
        Me.DataTable18.TableName = "TableChants"
        '
        'DataColumn1620
        '
        Me.DataColumn1620.ColumnName = "ID"
        '
        'DataColumn1621
        '
        Me.DataColumn1621.ColumnName = "Slot"
        '
        'DataColumn1622
        '
        Me.DataColumn1622.ColumnName = "DefaultTeam"
        '
        'DataTable19
        '
        Me.DataTable19.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1623, Me.DataColumn1624})
        Me.DataTable19.TableName = "TableLogos"
        '
        'DataColumn1623
        '
        Me.DataColumn1623.ColumnName = "ID"
        Me.DataColumn1623.DataType = GetType(Integer)
        '
        'DataColumn1624
        '
        Me.DataColumn1624.ColumnName = "Slot"
        Me.DataColumn1624.DataType = GetType(Short)
        '
        'DataTable20
        '
        Me.DataTable20.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1625, Me.DataColumn1626})
        Me.DataTable20.TableName = "TableIDPlayers"
        '
        'DataColumn1625
        '
        Me.DataColumn1625.ColumnName = "ID"
        Me.DataColumn1625.DataType = GetType(Integer)
        '
        'DataColumn1626
        '
        Me.DataColumn1626.ColumnName = "Name"
        '
        'DataTable21
        '
        Me.DataTable21.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1627, Me.DataColumn1628})
        Me.DataTable21.TableName = "TableIDTeams"
        '
        'DataColumn1627
        '
        Me.DataColumn1627.ColumnName = "ID"
        Me.DataColumn1627.DataType = GetType(Integer)
        '
        'DataColumn1628
        '
        Me.DataColumn1628.ColumnName = "Name"
        '
        'DataTable22
        '
        Me.DataTable22.TableName = "TableXls"
        '
        'DataTable23
        '
        Me.DataTable23.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1629, Me.DataColumn1630, Me.DataColumn1631, Me.DataColumn1632, Me.DataColumn1633, Me.DataColumn1634, Me.DataColumn1635, Me.DataColumn1636, Me.DataColumn1637})
        Me.DataTable23.TableName = "TableCallnames"
        '
        'DataColumn1629
        '
        Me.DataColumn1629.ColumnName = "Value"
        Me.DataColumn1629.DataType = GetType(Integer)
        '
        'DataColumn1630
        '
        Me.DataColumn1630.ColumnName = "Callname"
        '
        'DataColumn1631
        '
        Me.DataColumn1631.ColumnName = "Slot1"
        Me.DataColumn1631.DataType = GetType(Integer)
        '
        'DataColumn1632
        '
        Me.DataColumn1632.ColumnName = "Slot2"
        Me.DataColumn1632.DataType = GetType(Integer)
        '
        'DataColumn1633
        '
        Me.DataColumn1633.ColumnName = "Slot3"
        Me.DataColumn1633.DataType = GetType(Integer)
        '
        'DataColumn1634
        '
        Me.DataColumn1634.ColumnName = "Slot4"
        Me.DataColumn1634.DataType = GetType(Integer)
        '
        'DataColumn1635
        '
        Me.DataColumn1635.ColumnName = "Slot5"
        Me.DataColumn1635.DataType = GetType(Integer)
        '
        'DataColumn1636
        '
        Me.DataColumn1636.ColumnName = "Slot6"
        Me.DataColumn1636.DataType = GetType(Integer)
        '
        'DataColumn1637
        '
        Me.DataColumn1637.ColumnName = "ID"
        Me.DataColumn1637.DataType = GetType(Integer)
        '
        'DataTable24
        '
        Me.DataTable24.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1638, Me.DataColumn1639, Me.DataColumn1640, Me.DataColumn1641, Me.DataColumn1642, Me.DataColumn1643, Me.DataColumn1644, Me.DataColumn1645, Me.DataColumn1646, Me.DataColumn1647, Me.DataColumn1648, Me.DataColumn1649, Me.DataColumn1650, Me.DataColumn1651, Me.DataColumn1652, Me.DataColumn1653, Me.DataColumn1654, Me.DataColumn1655, Me.DataColumn1656, Me.DataColumn1657, Me.DataColumn1658, Me.DataColumn1659})
        Me.DataTable24.TableName = "tableFMtoPES"
        '
        'DataColumn1638
        '
        Me.DataColumn1638.ColumnName = "Column1"
        '
        'DataColumn1639
        '
        Me.DataColumn1639.ColumnName = "Column2"
        '
        'DataColumn1640
        '
        Me.DataColumn1640.ColumnName = "Column3"
        '
        'DataColumn1641
        '
        Me.DataColumn1641.ColumnName = "Column4"
        '
        'DataColumn1642
        '
        Me.DataColumn1642.ColumnName = "Column5"
        '
        'DataColumn1643
        '
        Me.DataColumn1643.ColumnName = "Column6"
        '
        'DataColumn1644
        '
        Me.DataColumn1644.ColumnName = "Column7"
        '
        'DataColumn1645
        '
        Me.DataColumn1645.ColumnName = "Column8"
        '
        'DataColumn1646
        '
        Me.DataColumn1646.ColumnName = "Column9"
        '
        'DataColumn1647
        '
        Me.DataColumn1647.ColumnName = "Column10"
        '
        'DataColumn1648
        '
        Me.DataColumn1648.ColumnName = "Column11"
        '
        'DataColumn1649
        '
        Me.DataColumn1649.ColumnName = "Column12"
        '
        'DataColumn1650
        '
        Me.DataColumn1650.ColumnName = "Column13"
        '
        'DataColumn1651
        '
        Me.DataColumn1651.ColumnName = "Column14"
        '
        'DataColumn1652
        '
        Me.DataColumn1652.ColumnName = "Column15"
        '
        'DataColumn1653
        '
        Me.DataColumn1653.ColumnName = "Column16"
        '
        'DataColumn1654
        '
        Me.DataColumn1654.ColumnName = "Column17"
        '
        'DataColumn1655
        '
        Me.DataColumn1655.ColumnName = "Column18"
        '
        'DataColumn1656
        '
        Me.DataColumn1656.ColumnName = "Column19"
        '
        'DataColumn1657
        '
        Me.DataColumn1657.ColumnName = "Column20"
        '
        'DataColumn1658
        '
        Me.DataColumn1658.ColumnName = "Column21"
        '
        'DataColumn1659
        '
        Me.DataColumn1659.ColumnName = "Column22"
        '
        'DataTable25
        '
        Me.DataTable25.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1660, Me.DataColumn1661, Me.DataColumn1662, Me.DataColumn1663, Me.DataColumn1664, Me.DataColumn1665, Me.DataColumn1666})
        Me.DataTable25.TableName = "TableBoots"
        '
        'DataColumn1660
        '
        Me.DataColumn1660.ColumnName = "ID"
        '
        'DataColumn1661
        '
        Me.DataColumn1661.ColumnName = "Nom"
        '
        'DataColumn1662
        '
        Me.DataColumn1662.ColumnName = "Shot_Power"
        Me.DataColumn1662.DataType = GetType(Short)
        '
        'DataColumn1663
        '
        Me.DataColumn1663.ColumnName = "Shot_Accuracy"
        Me.DataColumn1663.DataType = GetType(Short)
        '
        'DataColumn1664
        '
        Me.DataColumn1664.ColumnName = "Acceleration"
        Me.DataColumn1664.DataType = GetType(Short)
        '
        'DataColumn1665
        '
        Me.DataColumn1665.ColumnName = "Top_Speed"
        Me.DataColumn1665.DataType = GetType(Short)
        '
        'DataColumn1666
        '
        Me.DataColumn1666.ColumnName = "Swerve"
        Me.DataColumn1666.DataType = GetType(Short)
        '
        'DataTable26
        '
        Me.DataTable26.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1667, Me.DataColumn1668})
        Me.DataTable26.TableName = "TableBalls"
        '
        'DataColumn1667
        '
        Me.DataColumn1667.ColumnName = "ID"
        Me.DataColumn1667.DataType = GetType(Short)
        '
        'DataColumn1668
        '
        Me.DataColumn1668.ColumnName = "Nom"
        '
        'DataTable27
        '
        Me.DataTable27.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1669, Me.DataColumn1670, Me.DataColumn1671})
        Me.DataTable27.TableName = "TableKits"
        '
        'DataColumn1669
        '
        Me.DataColumn1669.ColumnName = "ID"
        Me.DataColumn1669.DataType = GetType(Short)
        '
        'DataColumn1670
        '
        Me.DataColumn1670.ColumnName = "Slot"
        '
        'DataColumn1671
        '
        Me.DataColumn1671.ColumnName = "Team"
        '
        'DataTable28
        '
        Me.DataTable28.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1672, Me.DataColumn1673, Me.DataColumn1674, Me.DataColumn1675})
        Me.DataTable28.TableName = "TableLockedPlayers"
        '
        'DataColumn1672
        '
        Me.DataColumn1672.ColumnName = "Index"
        Me.DataColumn1672.DataType = GetType(Short)
        '
        'DataColumn1673
        '
        Me.DataColumn1673.ColumnName = "Offset"
        Me.DataColumn1673.DataType = GetType(UInteger)
        '
        'DataColumn1674
        '
        Me.DataColumn1674.ColumnName = "Lenght"
        Me.DataColumn1674.DataType = GetType(UInteger)
        '
        'DataColumn1675
        '
        Me.DataColumn1675.ColumnName = "Offset?"
        '
        'DataTable29
        '
        Me.DataTable29.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1676, Me.DataColumn1677, Me.DataColumn1678, Me.DataColumn1679})
        Me.DataTable29.TableName = "TableLeagues"
        '
        'DataColumn1676
        '
        Me.DataColumn1676.ColumnName = "Index"
        Me.DataColumn1676.DataType = GetType(Short)
        '
        'DataColumn1677
        '
        Me.DataColumn1677.ColumnName = "Offset"
        Me.DataColumn1677.DataType = GetType(UInteger)
        '
        'DataColumn1678
        '
        Me.DataColumn1678.ColumnName = "Lenght"
        Me.DataColumn1678.DataType = GetType(UInteger)
        '
        'DataColumn1679
        '
        Me.DataColumn1679.ColumnName = "Offset?"
        '
        'GroupBox188
        '
        Me.GroupBox188.Controls.Add(Me.TextBox264)
        Me.GroupBox188.Controls.Add(Me.PictureBox34)
        Me.GroupBox188.Controls.Add(Me.Button56)
        Me.GroupBox188.Location = New System.Drawing.Point(570, 10)
        Me.GroupBox188.Name = "GroupBox188"
        Me.GroupBox188.Size = New System.Drawing.Size(382, 141)
        Me.GroupBox188.TabIndex = 108
        Me.GroupBox188.TabStop = False
        Me.GroupBox188.Text = "Automatic Functions"
        '
        'TextBox264
        '
        Me.TextBox264.Location = New System.Drawing.Point(6, 84)
        Me.TextBox264.Multiline = True
        Me.TextBox264.Name = "TextBox264"
        Me.TextBox264.Size = New System.Drawing.Size(370, 52)
        Me.TextBox264.TabIndex = 62
        '
        'PictureBox34
        '
        Me.PictureBox34.BackgroundImage = My.Resources.Resources.Info
        Me.PictureBox34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox34.Location = New System.Drawing.Point(6, 48)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox34.TabIndex = 61
        Me.PictureBox34.TabStop = False
        '
        'Button56
        '
        Me.Button56.Enabled = False
        Me.Button56.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button56.Location = New System.Drawing.Point(6, 20)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(147, 23)
        Me.Button56.TabIndex = 0
        Me.Button56.Text = "Others B in Others A"
        Me.Button56.UseVisualStyleBackColor = True
        '
        'ListView16
        '
        Me.ListView16.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader51, Me.ColumnHeader52})
        Me.ListView16.FullRowSelect = True
        Me.ListView16.GridLines = True
        Me.ListView16.HideSelection = False
        Me.ListView16.Location = New System.Drawing.Point(8, 155)
        Me.ListView16.MultiSelect = False
        Me.ListView16.Name = "ListView16"
        Me.ListView16.Size = New System.Drawing.Size(275, 506)
        Me.ListView16.TabIndex = 105
        Me.ListView16.UseCompatibleStateImageBehavior = False
        Me.ListView16.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader51
        '
        Me.ColumnHeader51.Text = "ID"
        Me.ColumnHeader51.Width = 54
        '
        'ColumnHeader52
        '
        Me.ColumnHeader52.Text = "Name"
        Me.ColumnHeader52.Width = 199
        '
        'DataGridView14
        '
        Me.DataGridView14.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView14.Location = New System.Drawing.Point(570, 155)
        Me.DataGridView14.Name = "DataGridView14"
        Me.DataGridView14.Size = New System.Drawing.Size(382, 506)
        Me.DataGridView14.TabIndex = 103
        '
        'ListView17
        '
        Me.ListView17.AllowDrop = True
        Me.ListView17.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader53, Me.ColumnHeader54})
        Me.ListView17.FullRowSelect = True
        Me.ListView17.GridLines = True
        Me.ListView17.HideSelection = False
        Me.ListView17.Location = New System.Drawing.Point(289, 155)
        Me.ListView17.MultiSelect = False
        Me.ListView17.Name = "ListView17"
        Me.ListView17.Size = New System.Drawing.Size(275, 506)
        Me.ListView17.TabIndex = 102
        Me.ListView17.UseCompatibleStateImageBehavior = False
        Me.ListView17.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader53
        '
        Me.ColumnHeader53.Text = "ID"
        Me.ColumnHeader53.Width = 54
        '
        'ColumnHeader54
        '
        Me.ColumnHeader54.Text = "Name"
        Me.ColumnHeader54.Width = 198
        '
        'Button57
        '
        Me.Button57.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button57.Image = My.Resources.Resources.OK
        Me.Button57.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button57.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button57.Location = New System.Drawing.Point(289, 70)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(140, 29)
        Me.Button57.TabIndex = 101
        Me.Button57.Text = "Accept"
        Me.Button57.UseVisualStyleBackColor = True
        '
        'Button58
        '
        Me.Button58.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button58.Image = My.Resources.Resources.Save2
        Me.Button58.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button58.Location = New System.Drawing.Point(181, 6)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(101, 35)
        Me.Button58.TabIndex = 100
        Me.Button58.Text = "Save"
        Me.Button58.UseVisualStyleBackColor = True
        '
        'Label460
        '
        Me.Label460.AutoSize = True
        Me.Label460.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label460.Location = New System.Drawing.Point(292, 112)
        Me.Label460.Name = "Label460"
        Me.Label460.Size = New System.Drawing.Size(48, 13)
        Me.Label460.TabIndex = 99
        Me.Label460.Text = "ID Team"
        '
        'NumericUpDown97
        '
        Me.NumericUpDown97.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown97.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown97.Location = New System.Drawing.Point(503, 128)
        Me.NumericUpDown97.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown97.Name = "NumericUpDown97"
        Me.NumericUpDown97.Size = New System.Drawing.Size(61, 21)
        Me.NumericUpDown97.TabIndex = 98
        Me.NumericUpDown97.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1092
        '
        Me.Label1092.AutoSize = True
        Me.Label1092.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1092.Location = New System.Drawing.Point(435, 100)
        Me.Label1092.Name = "Label1092"
        Me.Label1092.Size = New System.Drawing.Size(50, 13)
        Me.Label1092.TabIndex = 97
        Me.Label1092.Text = "Offset (h)"
        '
        'TextBox265
        '
        Me.TextBox265.Location = New System.Drawing.Point(503, 97)
        Me.TextBox265.Name = "TextBox265"
        Me.TextBox265.Size = New System.Drawing.Size(61, 20)
        Me.TextBox265.TabIndex = 96
        '
        'Label1099
        '
        Me.Label1099.AutoSize = True
        Me.Label1099.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1099.Location = New System.Drawing.Point(435, 73)
        Me.Label1099.Name = "Label1099"
        Me.Label1099.Size = New System.Drawing.Size(50, 13)
        Me.Label1099.TabIndex = 95
        Me.Label1099.Text = "Offset (d)"
        '
        'TextBox266
        '
        Me.TextBox266.Location = New System.Drawing.Point(503, 70)
        Me.TextBox266.Name = "TextBox266"
        Me.TextBox266.Size = New System.Drawing.Size(61, 20)
        Me.TextBox266.TabIndex = 94
        '
        'Label1100
        '
        Me.Label1100.AutoSize = True
        Me.Label1100.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1100.Location = New System.Drawing.Point(453, 46)
        Me.Label1100.Name = "Label1100"
        Me.Label1100.Size = New System.Drawing.Size(40, 13)
        Me.Label1100.TabIndex = 93
        Me.Label1100.Text = "Lenght"
        '
        'TextBox267
        '
        Me.TextBox267.Location = New System.Drawing.Point(503, 43)
        Me.TextBox267.Name = "TextBox267"
        Me.TextBox267.Size = New System.Drawing.Size(61, 20)
        Me.TextBox267.TabIndex = 92
        '
        'Label1101
        '
        Me.Label1101.AutoSize = True
        Me.Label1101.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1101.Location = New System.Drawing.Point(287, 46)
        Me.Label1101.Name = "Label1101"
        Me.Label1101.Size = New System.Drawing.Size(34, 13)
        Me.Label1101.TabIndex = 91
        Me.Label1101.Text = "Block"
        '
        'Label1102
        '
        Me.Label1102.AutoSize = True
        Me.Label1102.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1102.Location = New System.Drawing.Point(6, 52)
        Me.Label1102.Name = "Label1102"
        Me.Label1102.Size = New System.Drawing.Size(56, 13)
        Me.Label1102.TabIndex = 90
        Me.Label1102.Text = "Nb Blocks"
        '
        'Label1103
        '
        Me.Label1103.AutoSize = True
        Me.Label1103.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1103.Location = New System.Drawing.Point(439, 130)
        Me.Label1103.Name = "Label1103"
        Me.Label1103.Size = New System.Drawing.Size(56, 13)
        Me.Label1103.TabIndex = 89
        Me.Label1103.Text = "Nb Teams"
        '
        'TextBox268
        '
        Me.TextBox268.Location = New System.Drawing.Point(289, 128)
        Me.TextBox268.Name = "TextBox268"
        Me.TextBox268.Size = New System.Drawing.Size(57, 20)
        Me.TextBox268.TabIndex = 88
        '
        'TextBox269
        '
        Me.TextBox269.Location = New System.Drawing.Point(75, 49)
        Me.TextBox269.Name = "TextBox269"
        Me.TextBox269.ReadOnly = True
        Me.TextBox269.Size = New System.Drawing.Size(61, 20)
        Me.TextBox269.TabIndex = 87
        '
        'ComboBox31
        '
        Me.ComboBox31.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ComboBox31.FormattingEnabled = True
        Me.ComboBox31.Location = New System.Drawing.Point(331, 43)
        Me.ComboBox31.MaxDropDownItems = 30
        Me.ComboBox31.Name = "ComboBox31"
        Me.ComboBox31.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox31.TabIndex = 86
        '
        'Button59
        '
        Me.Button59.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button59.Image = My.Resources.Resources.open
        Me.Button59.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button59.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button59.Location = New System.Drawing.Point(5, 6)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(170, 35)
        Me.Button59.TabIndex = 85
        Me.Button59.Text = "Load File"
        Me.Button59.UseVisualStyleBackColor = True
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1, Me.DataTable2, Me.DataTable3, Me.DataTable5, Me.DataTable6, Me.DataTable7, Me.DataTable9, Me.DataTable10, Me.DataTable12, Me.DataTable13, Me.DataTable14, Me.DataTable16, Me.DataTable30, Me.DataTable31, Me.DataTable32, Me.DataTable33, Me.DataTable34, Me.DataTable35, Me.DataTable36, Me.DataTable37, Me.DataTable38, Me.DataTable39, Me.DataTable40, Me.DataTable41, Me.DataTable42, Me.DataTable43})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn726, Me.DataColumn727, Me.DataColumn728, Me.DataColumn729, Me.DataColumn730, Me.DataColumn731, Me.DataColumn732, Me.DataColumn733, Me.DataColumn734, Me.DataColumn735, Me.DataColumn736, Me.DataColumn737, Me.DataColumn738, Me.DataColumn739, Me.DataColumn740, Me.DataColumn741, Me.DataColumn742, Me.DataColumn743, Me.DataColumn744, Me.DataColumn745, Me.DataColumn746, Me.DataColumn747, Me.DataColumn748, Me.DataColumn749, Me.DataColumn750, Me.DataColumn751, Me.DataColumn752, Me.DataColumn753, Me.DataColumn754, Me.DataColumn755, Me.DataColumn756, Me.DataColumn757, Me.DataColumn758, Me.DataColumn759, Me.DataColumn760, Me.DataColumn761, Me.DataColumn762, Me.DataColumn763, Me.DataColumn764, Me.DataColumn765, Me.DataColumn766, Me.DataColumn767, Me.DataColumn768, Me.DataColumn769, Me.DataColumn770, Me.DataColumn771, Me.DataColumn772, Me.DataColumn773, Me.DataColumn774, Me.DataColumn775, Me.DataColumn776, Me.DataColumn777, Me.DataColumn778, Me.DataColumn779, Me.DataColumn780, Me.DataColumn781, Me.DataColumn782, Me.DataColumn783, Me.DataColumn784, Me.DataColumn785, Me.DataColumn786, Me.DataColumn787, Me.DataColumn788, Me.DataColumn789, Me.DataColumn790})
        Me.DataTable1.TableName = "TableFormationTmp"
        '
        'DataColumn726
        '
        Me.DataColumn726.ColumnName = "Nom"
        '
        'DataColumn727
        '
        Me.DataColumn727.ColumnName = "N°"
        Me.DataColumn727.DataType = GetType(Short)
        '
        'DataColumn728
        '
        Me.DataColumn728.ColumnName = "IDJoueur"
        Me.DataColumn728.DataType = GetType(Integer)
        '
        'DataColumn729
        '
        Me.DataColumn729.ColumnName = "Index"
        Me.DataColumn729.DataType = GetType(Short)
        '
        'DataColumn730
        '
        Me.DataColumn730.ColumnName = "IDLigne"
        Me.DataColumn730.DataType = GetType(Short)
        '
        'DataColumn731
        '
        Me.DataColumn731.ColumnName = "PositionEnre"
        '
        'DataColumn732
        '
        Me.DataColumn732.ColumnName = "PlayerPositionX"
        Me.DataColumn732.DataType = GetType(Short)
        '
        'DataColumn733
        '
        Me.DataColumn733.ColumnName = "PlayerPositionY"
        Me.DataColumn733.DataType = GetType(Short)
        '
        'DataColumn734
        '
        Me.DataColumn734.ColumnName = "PlayerPosition"
        Me.DataColumn734.DataType = GetType(Short)
        '
        'DataColumn735
        '
        Me.DataColumn735.ColumnName = "PlayerPositionXPA"
        Me.DataColumn735.DataType = GetType(Short)
        '
        'DataColumn736
        '
        Me.DataColumn736.ColumnName = "PlayerPositionYPA"
        Me.DataColumn736.DataType = GetType(Short)
        '
        'DataColumn737
        '
        Me.DataColumn737.ColumnName = "PlayerPositionPA"
        Me.DataColumn737.DataType = GetType(Short)
        '
        'DataColumn738
        '
        Me.DataColumn738.ColumnName = "PlayerPositionXPB"
        Me.DataColumn738.DataType = GetType(Short)
        '
        'DataColumn739
        '
        Me.DataColumn739.ColumnName = "PlayerPositionYPB"
        Me.DataColumn739.DataType = GetType(Short)
        '
        'DataColumn740
        '
        Me.DataColumn740.ColumnName = "PlayerPositionPB"
        Me.DataColumn740.DataType = GetType(Short)
        '
        'DataColumn741
        '
        Me.DataColumn741.ColumnName = "FKL"
        Me.DataColumn741.DataType = GetType(Short)
        '
        'DataColumn742
        '
        Me.DataColumn742.ColumnName = "FKS"
        Me.DataColumn742.DataType = GetType(Short)
        '
        'DataColumn743
        '
        Me.DataColumn743.ColumnName = "FK2"
        Me.DataColumn743.DataType = GetType(Short)
        '
        'DataColumn744
        '
        Me.DataColumn744.ColumnName = "CKL"
        Me.DataColumn744.DataType = GetType(Short)
        '
        'DataColumn745
        '
        Me.DataColumn745.ColumnName = "CKR"
        Me.DataColumn745.DataType = GetType(Short)
        '
        'DataColumn746
        '
        Me.DataColumn746.ColumnName = "Pen"
        Me.DataColumn746.DataType = GetType(Short)
        '
        'DataColumn747
        '
        Me.DataColumn747.ColumnName = "Cap"
        Me.DataColumn747.DataType = GetType(Short)
        '
        'DataColumn748
        '
        Me.DataColumn748.ColumnName = "GamePlanA"
        Me.DataColumn748.DataType = GetType(Short)
        '
        'DataColumn749
        '
        Me.DataColumn749.ColumnName = "GamePlanB"
        Me.DataColumn749.DataType = GetType(Short)
        '
        'DataColumn750
        '
        Me.DataColumn750.ColumnName = "GamePlanY"
        Me.DataColumn750.DataType = GetType(Short)
        '
        'DataColumn751
        '
        Me.DataColumn751.ColumnName = "GamePlanX"
        Me.DataColumn751.DataType = GetType(Short)
        '
        'DataColumn752
        '
        Me.DataColumn752.ColumnName = "JoueurMontantAttaque"
        Me.DataColumn752.DataType = GetType(Short)
        '
        'DataColumn753
        '
        Me.DataColumn753.ColumnName = "ModifierPlanJeu"
        Me.DataColumn753.DataType = GetType(Short)
        '
        'DataColumn754
        '
        Me.DataColumn754.ColumnName = "ChgtAD"
        Me.DataColumn754.DataType = GetType(Short)
        '
        'DataColumn755
        '
        Me.DataColumn755.ColumnName = "LigneArriereN"
        Me.DataColumn755.DataType = GetType(Short)
        '
        'DataColumn756
        '
        Me.DataColumn756.ColumnName = "HorsJeuN"
        Me.DataColumn756.DataType = GetType(Short)
        '
        'DataColumn757
        '
        Me.DataColumn757.ColumnName = "LigneArriereA"
        Me.DataColumn757.DataType = GetType(Short)
        '
        'DataColumn758
        '
        Me.DataColumn758.ColumnName = "HorsJeuA"
        Me.DataColumn758.DataType = GetType(Short)
        '
        'DataColumn759
        '
        Me.DataColumn759.ColumnName = "LigneArriereB"
        Me.DataColumn759.DataType = GetType(Short)
        '
        'DataColumn760
        '
        Me.DataColumn760.ColumnName = "HorsJeuB"
        Me.DataColumn760.DataType = GetType(Short)
        '
        'DataColumn761
        '
        Me.DataColumn761.ColumnName = "OverlapCB"
        Me.DataColumn761.DataType = GetType(Short)
        '
        'DataColumn762
        '
        Me.DataColumn762.ColumnName = "PlayerOrder"
        Me.DataColumn762.DataType = GetType(Short)
        '
        'DataColumn763
        '
        Me.DataColumn763.ColumnName = "JoueurMontantAttaque2"
        Me.DataColumn763.DataType = GetType(Short)
        '
        'DataColumn764
        '
        Me.DataColumn764.ColumnName = "JoueurMontantAttaque3"
        Me.DataColumn764.DataType = GetType(Short)
        '
        'DataColumn765
        '
        Me.DataColumn765.ColumnName = "RelinkID"
        '
        'DataColumn766
        '
        Me.DataColumn766.ColumnName = "ActivCL"
        '
        'DataColumn767
        '
        Me.DataColumn767.ColumnName = "PlayerSupport"
        Me.DataColumn767.DataType = GetType(Short)
        '
        'DataColumn768
        '
        Me.DataColumn768.ColumnName = "SupportRange"
        Me.DataColumn768.DataType = GetType(Short)
        '
        'DataColumn769
        '
        Me.DataColumn769.ColumnName = "PositionSwitch"
        Me.DataColumn769.DataType = GetType(Short)
        '
        'DataColumn770
        '
        Me.DataColumn770.ColumnName = "AttackingStyle"
        Me.DataColumn770.DataType = GetType(Short)
        '
        'DataColumn771
        '
        Me.DataColumn771.ColumnName = "Pressing"
        Me.DataColumn771.DataType = GetType(Short)
        '
        'DataColumn772
        '
        Me.DataColumn772.ColumnName = "DefensiveLine"
        Me.DataColumn772.DataType = GetType(Short)
        '
        'DataColumn773
        '
        Me.DataColumn773.ColumnName = "Compactness"
        Me.DataColumn773.DataType = GetType(Short)
        '
        'DataColumn774
        '
        Me.DataColumn774.ColumnName = "DefensiveStrategy"
        Me.DataColumn774.DataType = GetType(Short)
        '
        'DataColumn775
        '
        Me.DataColumn775.ColumnName = "PlayerSupportPA"
        Me.DataColumn775.DataType = GetType(Short)
        '
        'DataColumn776
        '
        Me.DataColumn776.ColumnName = "SupportRangePA"
        Me.DataColumn776.DataType = GetType(Short)
        '
        'DataColumn777
        '
        Me.DataColumn777.ColumnName = "PositionSwitchPA"
        Me.DataColumn777.DataType = GetType(Short)
        '
        'DataColumn778
        '
        Me.DataColumn778.ColumnName = "AttackingStylePA"
        Me.DataColumn778.DataType = GetType(Short)
        '
        'DataColumn779
        '
        Me.DataColumn779.ColumnName = "PressingPA"
        Me.DataColumn779.DataType = GetType(Short)
        '
        'DataColumn780
        '
        Me.DataColumn780.ColumnName = "DefensiveLinePA"
        Me.DataColumn780.DataType = GetType(Short)
        '
        'DataColumn781
        '
        Me.DataColumn781.ColumnName = "CompactnessPA"
        Me.DataColumn781.DataType = GetType(Short)
        '
        'DataColumn782
        '
        Me.DataColumn782.ColumnName = "DefensiveStrategyPA"
        Me.DataColumn782.DataType = GetType(Short)
        '
        'DataColumn783
        '
        Me.DataColumn783.ColumnName = "PlayerSupportPB"
        Me.DataColumn783.DataType = GetType(Short)
        '
        'DataColumn784
        '
        Me.DataColumn784.ColumnName = "SupportRangePB"
        Me.DataColumn784.DataType = GetType(Short)
        '
        'DataColumn785
        '
        Me.DataColumn785.ColumnName = "PositionSwitchPB"
        Me.DataColumn785.DataType = GetType(Short)
        '
        'DataColumn786
        '
        Me.DataColumn786.ColumnName = "AttackingStylePB"
        Me.DataColumn786.DataType = GetType(Short)
        '
        'DataColumn787
        '
        Me.DataColumn787.ColumnName = "PressingPB"
        Me.DataColumn787.DataType = GetType(Short)
        '
        'DataColumn788
        '
        Me.DataColumn788.ColumnName = "DefensiveLinePB"
        Me.DataColumn788.DataType = GetType(Short)
        '
        'DataColumn789
        '
        Me.DataColumn789.ColumnName = "CompactnessPB"
        Me.DataColumn789.DataType = GetType(Short)
        '
        'DataColumn790
        '
        Me.DataColumn790.ColumnName = "DefensiveStrategyPB"
        Me.DataColumn790.DataType = GetType(Short)
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn791, Me.DataColumn792, Me.DataColumn793, Me.DataColumn794, Me.DataColumn795, Me.DataColumn796})
        Me.DataTable2.TableName = "TableStades"
        '
        'DataColumn791
        '
        Me.DataColumn791.ColumnName = "Nom"
        '
        'DataColumn792
        '
        Me.DataColumn792.ColumnName = "ID"
        Me.DataColumn792.DataType = GetType(Short)
        '
        'DataColumn793
        '
        Me.DataColumn793.ColumnName = "Construction"
        Me.DataColumn793.DataType = GetType(UInteger)
        '
        'DataColumn794
        '
        Me.DataColumn794.ColumnName = "Seats"
        Me.DataColumn794.DataType = GetType(UInteger)
        '
        'DataColumn795
        '
        Me.DataColumn795.ColumnName = "Order"
        '
        'DataColumn796
        '
        Me.DataColumn796.ColumnName = "Default_Name"
        '
        'DataTable3
        '
        Me.DataTable3.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn797, Me.DataColumn798, Me.DataColumn799, Me.DataColumn800, Me.DataColumn801, Me.DataColumn802, Me.DataColumn803, Me.DataColumn804, Me.DataColumn805, Me.DataColumn806})
        Me.DataTable3.TableName = "TableLigues"
        '
        'DataColumn797
        '
        Me.DataColumn797.ColumnName = "Nom"
        '
        'DataColumn798
        '
        Me.DataColumn798.ColumnName = "Activation"
        Me.DataColumn798.DataType = GetType(Boolean)
        '
        'DataColumn799
        '
        Me.DataColumn799.ColumnName = "ID_Logo"
        Me.DataColumn799.DataType = GetType(Short)
        '
        'DataColumn800
        '
        Me.DataColumn800.ColumnName = "Activ_Logo"
        Me.DataColumn800.DataType = GetType(Short)
        '
        'DataColumn801
        '
        Me.DataColumn801.ColumnName = "Badge"
        Me.DataColumn801.DataType = GetType(Short)
        '
        'DataColumn802
        '
        Me.DataColumn802.ColumnName = "Standing_Ranking"
        Me.DataColumn802.DataType = GetType(Short)
        '
        'DataColumn803
        '
        Me.DataColumn803.ColumnName = "Cards_Collected"
        Me.DataColumn803.DataType = GetType(Short)
        '
        'DataColumn804
        '
        Me.DataColumn804.ColumnName = "Ball_Type"
        Me.DataColumn804.DataType = GetType(Short)
        '
        'DataColumn805
        '
        Me.DataColumn805.ColumnName = "Cup_Match"
        Me.DataColumn805.DataType = GetType(Short)
        '
        'DataColumn806
        '
        Me.DataColumn806.ColumnName = "Group_Name"
        Me.DataColumn806.DataType = GetType(Short)
        '
        'DataTable5
        '
        Me.DataTable5.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn807, Me.DataColumn808, Me.DataColumn809, Me.DataColumn810, Me.DataColumn811, Me.DataColumn812, Me.DataColumn813, Me.DataColumn814, Me.DataColumn815, Me.DataColumn816, Me.DataColumn817, Me.DataColumn818, Me.DataColumn819, Me.DataColumn820, Me.DataColumn821, Me.DataColumn822, Me.DataColumn823, Me.DataColumn824, Me.DataColumn825, Me.DataColumn826, Me.DataColumn827, Me.DataColumn828, Me.DataColumn829, Me.DataColumn830, Me.DataColumn831, Me.DataColumn832, Me.DataColumn833, Me.DataColumn834, Me.DataColumn835, Me.DataColumn836, Me.DataColumn837, Me.DataColumn838, Me.DataColumn839, Me.DataColumn840, Me.DataColumn841, Me.DataColumn842, Me.DataColumn843, Me.DataColumn844, Me.DataColumn845, Me.DataColumn846, Me.DataColumn847, Me.DataColumn848, Me.DataColumn849, Me.DataColumn850, Me.DataColumn851, Me.DataColumn852, Me.DataColumn853, Me.DataColumn854, Me.DataColumn855, Me.DataColumn856, Me.DataColumn857, Me.DataColumn858, Me.DataColumn859, Me.DataColumn860, Me.DataColumn861, Me.DataColumn862, Me.DataColumn863, Me.DataColumn864, Me.DataColumn865, Me.DataColumn866, Me.DataColumn867, Me.DataColumn868, Me.DataColumn869, Me.DataColumn870, Me.DataColumn871, Me.DataColumn872, Me.DataColumn873, Me.DataColumn874, Me.DataColumn875, Me.DataColumn876, Me.DataColumn877, Me.DataColumn878, Me.DataColumn879, Me.DataColumn880, Me.DataColumn881, Me.DataColumn882, Me.DataColumn883, Me.DataColumn884, Me.DataColumn885, Me.DataColumn886, Me.DataColumn887, Me.DataColumn888, Me.DataColumn889, Me.DataColumn890, Me.DataColumn891, Me.DataColumn892, Me.DataColumn893, Me.DataColumn894, Me.DataColumn895, Me.DataColumn896, Me.DataColumn897, Me.DataColumn898, Me.DataColumn899, Me.DataColumn900, Me.DataColumn901, Me.DataColumn902, Me.DataColumn903, Me.DataColumn904, Me.DataColumn905, Me.DataColumn906, Me.DataColumn907, Me.DataColumn908, Me.DataColumn909, Me.DataColumn910, Me.DataColumn911, Me.DataColumn912, Me.DataColumn913, Me.DataColumn914, Me.DataColumn915, Me.DataColumn916, Me.DataColumn917, Me.DataColumn918, Me.DataColumn919, Me.DataColumn920, Me.DataColumn921, Me.DataColumn922, Me.DataColumn923, Me.DataColumn924, Me.DataColumn925, Me.DataColumn926, Me.DataColumn927, Me.DataColumn928, Me.DataColumn929, Me.DataColumn930, Me.DataColumn931, Me.DataColumn932, Me.DataColumn933, Me.DataColumn934, Me.DataColumn935, Me.DataColumn936, Me.DataColumn937, Me.DataColumn938, Me.DataColumn939, Me.DataColumn940, Me.DataColumn941, Me.DataColumn942, Me.DataColumn943, Me.DataColumn944, Me.DataColumn945, Me.DataColumn946, Me.DataColumn947, Me.DataColumn948, Me.DataColumn949, Me.DataColumn950, Me.DataColumn951, Me.DataColumn952, Me.DataColumn953, Me.DataColumn954, Me.DataColumn955, Me.DataColumn956, Me.DataColumn957, Me.DataColumn958, Me.DataColumn959, Me.DataColumn960, Me.DataColumn961, Me.DataColumn962, Me.DataColumn963, Me.DataColumn964, Me.DataColumn965, Me.DataColumn966, Me.DataColumn967, Me.DataColumn968, Me.DataColumn969, Me.DataColumn970, Me.DataColumn971, Me.DataColumn972, Me.DataColumn973, Me.DataColumn974, Me.DataColumn975, Me.DataColumn976, Me.DataColumn977, Me.DataColumn978, Me.DataColumn979, Me.DataColumn980, Me.DataColumn981, Me.DataColumn982, Me.DataColumn983, Me.DataColumn984, Me.DataColumn985, Me.DataColumn986, Me.DataColumn987, Me.DataColumn988, Me.DataColumn989, Me.DataColumn990, Me.DataColumn991, Me.DataColumn992, Me.DataColumn993, Me.DataColumn994, Me.DataColumn1383, Me.DataColumn1384, Me.DataColumn1385, Me.DataColumn1386, Me.DataColumn1387, Me.DataColumn1388, Me.DataColumn1392, Me.DataColumn1393, Me.DataColumn1416, Me.DataColumn1417, Me.DataColumn1742, Me.DataColumn1743, Me.DataColumn1744, Me.DataColumn1745, Me.DataColumn1746, Me.DataColumn1747, Me.DataColumn1748, Me.DataColumn1749, Me.DataColumn1750, Me.DataColumn1751, Me.DataColumn1752, Me.DataColumn1753, Me.DataColumn1754, Me.DataColumn1755, Me.DataColumn1756, Me.DataColumn1757, Me.DataColumn1758, Me.DataColumn1759, Me.DataColumn1760, Me.DataColumn1761, Me.DataColumn1762, Me.DataColumn1763, Me.DataColumn1764, Me.DataColumn1765, Me.DataColumn1766, Me.DataColumn1767, Me.DataColumn1768, Me.DataColumn1769, Me.DataColumn1770, Me.DataColumn1771, Me.DataColumn1772, Me.DataColumn1773, Me.DataColumn1774, Me.DataColumn1775, Me.DataColumn1776, Me.DataColumn1777, Me.DataColumn1778, Me.DataColumn1779, Me.DataColumn1780, Me.DataColumn1781, Me.DataColumn1782, Me.DataColumn1783, Me.DataColumn1784, Me.DataColumn1785, Me.DataColumn1786, Me.DataColumn1787, Me.DataColumn1788, Me.DataColumn1789, Me.DataColumn1790, Me.DataColumn1791, Me.DataColumn1792, Me.DataColumn1793, Me.DataColumn1794})
        Me.DataTable5.TableName = "TableJoueurs"
        '
        'DataColumn807
        '
        Me.DataColumn807.ColumnName = "Index"
        Me.DataColumn807.DataType = GetType(Integer)
        '
        'DataColumn808
        '
        Me.DataColumn808.ColumnName = "PlayerID"
        Me.DataColumn808.DataType = GetType(Integer)
        '
        'DataColumn809
        '
        Me.DataColumn809.ColumnName = "Nom"
        '
        'DataColumn810
        '
        Me.DataColumn810.ColumnName = "NomDos"
        '
        'DataColumn811
        '
        Me.DataColumn811.ColumnName = "Commentaire"
        Me.DataColumn811.DataType = GetType(UInteger)
        '
        'DataColumn812
        '
        Me.DataColumn812.ColumnName = "EspacementLettre"
        Me.DataColumn812.DataType = GetType(Integer)
        '
        'DataColumn813
        '
        Me.DataColumn813.ColumnName = "Nationalite"
        '
        'DataColumn814
        '
        Me.DataColumn814.ColumnName = "Age"
        Me.DataColumn814.DataType = GetType(Integer)
        '
        'DataColumn815
        '
        Me.DataColumn815.ColumnName = "PiedFort"
        '
        'DataColumn816
        '
        Me.DataColumn816.ColumnName = "Taille"
        Me.DataColumn816.DataType = GetType(Integer)
        '
        'DataColumn817
        '
        Me.DataColumn817.ColumnName = "Poids"
        Me.DataColumn817.DataType = GetType(Integer)
        '
        'DataColumn818
        '
        Me.DataColumn818.ColumnName = "Typedeprogression"
        Me.DataColumn818.DataType = GetType(Integer)
        '
        'DataColumn819
        '
        Me.DataColumn819.ColumnName = "MouvDribble"
        Me.DataColumn819.DataType = GetType(Short)
        '
        'DataColumn820
        '
        Me.DataColumn820.ColumnName = "CoupFranc"
        Me.DataColumn820.DataType = GetType(Short)
        '
        'DataColumn821
        '
        Me.DataColumn821.ColumnName = "Degagement"
        Me.DataColumn821.DataType = GetType(Short)
        '
        'DataColumn822
        '
        Me.DataColumn822.ColumnName = "TirauBut"
        Me.DataColumn822.DataType = GetType(Short)
        '
        'DataColumn823
        '
        Me.DataColumn823.ColumnName = "DanseapresBut1"
        Me.DataColumn823.DataType = GetType(Short)
        '
        'DataColumn824
        '
        Me.DataColumn824.ColumnName = "DanseapresBut2"
        Me.DataColumn824.DataType = GetType(Short)
        '
        'DataColumn825
        '
        Me.DataColumn825.ColumnName = "Coteprefere"
        '
        'DataColumn826
        '
        Me.DataColumn826.ColumnName = "Positionenregistree"
        '
        'DataColumn827
        '
        Me.DataColumn827.ColumnName = "AV"
        Me.DataColumn827.DataType = GetType(Boolean)
        '
        'DataColumn828
        '
        Me.DataColumn828.ColumnName = "SA"
        Me.DataColumn828.DataType = GetType(Boolean)
        '
        'DataColumn829
        '
        Me.DataColumn829.ColumnName = "AI"
        Me.DataColumn829.DataType = GetType(Boolean)
        '
        'DataColumn830
        '
        Me.DataColumn830.ColumnName = "MO"
        Me.DataColumn830.DataType = GetType(Boolean)
        '
        'DataColumn831
        '
        Me.DataColumn831.ColumnName = "ML"
        Me.DataColumn831.DataType = GetType(Boolean)
        '
        'DataColumn832
        '
        Me.DataColumn832.ColumnName = "MC"
        Me.DataColumn832.DataType = GetType(Boolean)
        '
        'DataColumn833
        '
        Me.DataColumn833.ColumnName = "AL"
        Me.DataColumn833.DataType = GetType(Boolean)
        '
        'DataColumn834
        '
        Me.DataColumn834.ColumnName = "MdF"
        Me.DataColumn834.DataType = GetType(Boolean)
        '
        'DataColumn835
        '
        Me.DataColumn835.ColumnName = "AR"
        Me.DataColumn835.DataType = GetType(Boolean)
        '
        'DataColumn836
        '
        Me.DataColumn836.ColumnName = "SAC"
        Me.DataColumn836.DataType = GetType(Boolean)
        '
        'DataColumn837
        '
        Me.DataColumn837.ColumnName = "LAC"
        Me.DataColumn837.DataType = GetType(Boolean)
        '
        'DataColumn838
        '
        Me.DataColumn838.ColumnName = "GB"
        Me.DataColumn838.DataType = GetType(Boolean)
        '
        'DataColumn839
        '
        Me.DataColumn839.ColumnName = "Attaque"
        Me.DataColumn839.DataType = GetType(Integer)
        '
        'DataColumn840
        '
        Me.DataColumn840.ColumnName = "Defense"
        Me.DataColumn840.DataType = GetType(Integer)
        '
        'DataColumn841
        '
        Me.DataColumn841.ColumnName = "Equilibre"
        Me.DataColumn841.DataType = GetType(Integer)
        '
        'DataColumn842
        '
        Me.DataColumn842.ColumnName = "ConditionPhysique"
        Me.DataColumn842.DataType = GetType(Integer)
        '
        'DataColumn843
        '
        Me.DataColumn843.ColumnName = "Vitessemaximum"
        Me.DataColumn843.DataType = GetType(Integer)
        '
        'DataColumn844
        '
        Me.DataColumn844.ColumnName = "Acceleration"
        Me.DataColumn844.DataType = GetType(Integer)
        '
        'DataColumn845
        '
        Me.DataColumn845.ColumnName = "Reaction"
        Me.DataColumn845.DataType = GetType(Integer)
        '
        'DataColumn846
        '
        Me.DataColumn846.ColumnName = "Agilite"
        Me.DataColumn846.DataType = GetType(Integer)
        '
        'DataColumn847
        '
        Me.DataColumn847.ColumnName = "PrDribble"
        Me.DataColumn847.DataType = GetType(Integer)
        '
        'DataColumn848
        '
        Me.DataColumn848.ColumnName = "VtDribble"
        Me.DataColumn848.DataType = GetType(Integer)
        '
        'DataColumn849
        '
        Me.DataColumn849.ColumnName = "PrPasseCourte"
        Me.DataColumn849.DataType = GetType(Integer)
        '
        'DataColumn850
        '
        Me.DataColumn850.ColumnName = "VtPasseCourte"
        Me.DataColumn850.DataType = GetType(Integer)
        '
        'DataColumn851
        '
        Me.DataColumn851.ColumnName = "PrPasseLongue"
        Me.DataColumn851.DataType = GetType(Integer)
        '
        'DataColumn852
        '
        Me.DataColumn852.ColumnName = "VtPasseLongue"
        Me.DataColumn852.DataType = GetType(Integer)
        '
        'DataColumn853
        '
        Me.DataColumn853.ColumnName = "PrecisionTir"
        Me.DataColumn853.DataType = GetType(Integer)
        '
        'DataColumn854
        '
        Me.DataColumn854.ColumnName = "PuissanceTir"
        Me.DataColumn854.DataType = GetType(Integer)
        '
        'DataColumn855
        '
        Me.DataColumn855.ColumnName = "TechniqueTir"
        Me.DataColumn855.DataType = GetType(Integer)
        '
        'DataColumn856
        '
        Me.DataColumn856.ColumnName = "PrecisionCF"
        Me.DataColumn856.DataType = GetType(Integer)
        '
        'DataColumn857
        '
        Me.DataColumn857.ColumnName = "Effet"
        Me.DataColumn857.DataType = GetType(Integer)
        '
        'DataColumn858
        '
        Me.DataColumn858.ColumnName = "Tete"
        Me.DataColumn858.DataType = GetType(Integer)
        '
        'DataColumn859
        '
        Me.DataColumn859.ColumnName = "Detente"
        Me.DataColumn859.DataType = GetType(Integer)
        '
        'DataColumn860
        '
        Me.DataColumn860.ColumnName = "Technique"
        Me.DataColumn860.DataType = GetType(Integer)
        '
        'DataColumn861
        '
        Me.DataColumn861.ColumnName = "Agressivite"
        Me.DataColumn861.DataType = GetType(Integer)
        '
        'DataColumn862
        '
        Me.DataColumn862.ColumnName = "Mental"
        Me.DataColumn862.DataType = GetType(Integer)
        '
        'DataColumn863
        '
        Me.DataColumn863.ColumnName = "TechniqueGardien"
        Me.DataColumn863.DataType = GetType(Integer)
        '
        'DataColumn864
        '
        Me.DataColumn864.ColumnName = "Jeud'Equipe"
        Me.DataColumn864.DataType = GetType(Integer)
        '
        'DataColumn865
        '
        Me.DataColumn865.ColumnName = "Endurance"
        Me.DataColumn865.DataType = GetType(Integer)
        '
        'DataColumn866
        '
        Me.DataColumn866.ColumnName = "PrPiedFaible"
        Me.DataColumn866.DataType = GetType(Integer)
        '
        'DataColumn867
        '
        Me.DataColumn867.ColumnName = "FrPiedFaible"
        Me.DataColumn867.DataType = GetType(Integer)
        '
        'DataColumn868
        '
        Me.DataColumn868.ColumnName = "FrequenceBlessure"
        '
        'DataColumn869
        '
        Me.DataColumn869.ColumnName = "Dribble"
        Me.DataColumn869.DataType = GetType(Boolean)
        '
        'DataColumn870
        '
        Me.DataColumn870.ColumnName = "Garderleballonendribble"
        Me.DataColumn870.DataType = GetType(Boolean)
        '
        'DataColumn871
        '
        Me.DataColumn871.ColumnName = "Placement"
        Me.DataColumn871.DataType = GetType(Boolean)
        '
        'DataColumn872
        '
        Me.DataColumn872.ColumnName = "Reflexe"
        Me.DataColumn872.DataType = GetType(Boolean)
        '
        'DataColumn873
        '
        Me.DataColumn873.ColumnName = "Leader"
        Me.DataColumn873.DataType = GetType(Boolean)
        '
        'DataColumn874
        '
        Me.DataColumn874.ColumnName = "Passeur"
        Me.DataColumn874.DataType = GetType(Boolean)
        '
        'DataColumn875
        '
        Me.DataColumn875.ColumnName = "Buteur"
        Me.DataColumn875.DataType = GetType(Boolean)
        '
        'DataColumn876
        '
        Me.DataColumn876.ColumnName = "Buteur1contre1"
        Me.DataColumn876.DataType = GetType(Boolean)
        '
        'DataColumn877
        '
        Me.DataColumn877.ColumnName = "JoueurdePointe"
        Me.DataColumn877.DataType = GetType(Boolean)
        '
        'DataColumn878
        '
        Me.DataColumn878.ColumnName = "Lignes"
        Me.DataColumn878.DataType = GetType(Boolean)
        '
        'DataColumn879
        '
        Me.DataColumn879.ColumnName = "Tiraucentre"
        Me.DataColumn879.DataType = GetType(Boolean)
        '
        'DataColumn880
        '
        Me.DataColumn880.ColumnName = "Cote"
        Me.DataColumn880.DataType = GetType(Boolean)
        '
        'DataColumn881
        '
        Me.DataColumn881.ColumnName = "Centre"
        Me.DataColumn881.DataType = GetType(Boolean)
        '
        'DataColumn882
        '
        Me.DataColumn882.ColumnName = "Penalty"
        Me.DataColumn882.DataType = GetType(Boolean)
        '
        'DataColumn883
        '
        Me.DataColumn883.ColumnName = "PassesansControle"
        Me.DataColumn883.DataType = GetType(Boolean)
        '
        'DataColumn884
        '
        Me.DataColumn884.ColumnName = "Exterieur"
        Me.DataColumn884.DataType = GetType(Boolean)
        '
        'DataColumn885
        '
        Me.DataColumn885.ColumnName = "Marquage"
        Me.DataColumn885.DataType = GetType(Boolean)
        '
        'DataColumn886
        '
        Me.DataColumn886.ColumnName = "TacleGlisse"
        Me.DataColumn886.DataType = GetType(Boolean)
        '
        'DataColumn887
        '
        Me.DataColumn887.ColumnName = "Couverture"
        Me.DataColumn887.DataType = GetType(Boolean)
        '
        'DataColumn888
        '
        Me.DataColumn888.ColumnName = "DefenseenLigne"
        Me.DataColumn888.DataType = GetType(Boolean)
        '
        'DataColumn889
        '
        Me.DataColumn889.ColumnName = "GardiensurPenalty"
        Me.DataColumn889.DataType = GetType(Boolean)
        '
        'DataColumn890
        '
        Me.DataColumn890.ColumnName = "Gardien1contre1"
        Me.DataColumn890.DataType = GetType(Boolean)
        '
        'DataColumn891
        '
        Me.DataColumn891.ColumnName = "ToucheLongue"
        Me.DataColumn891.DataType = GetType(Boolean)
        '
        'DataColumn892
        '
        Me.DataColumn892.ColumnName = "SelNat"
        Me.DataColumn892.DataType = GetType(Integer)
        '
        'DataColumn893
        '
        Me.DataColumn893.ColumnName = "Team"
        Me.DataColumn893.DataType = GetType(Integer)
        '
        'DataColumn894
        '
        Me.DataColumn894.ColumnName = "Other"
        Me.DataColumn894.DataType = GetType(Integer)
        '
        'DataColumn895
        '
        Me.DataColumn895.ColumnName = "Classic"
        Me.DataColumn895.DataType = GetType(Integer)
        '
        'DataColumn896
        '
        Me.DataColumn896.ColumnName = "NumeroSelNat"
        '
        'DataColumn897
        '
        Me.DataColumn897.ColumnName = "NumeroClub"
        '
        'DataColumn898
        '
        Me.DataColumn898.ColumnName = "NumeroClassic"
        '
        'DataColumn899
        '
        Me.DataColumn899.ColumnName = "Boots"
        Me.DataColumn899.DataType = GetType(UShort)
        '
        'DataColumn900
        '
        Me.DataColumn900.ColumnName = "Gloves"
        Me.DataColumn900.DataType = GetType(Boolean)
        '
        'DataColumn901
        '
        Me.DataColumn901.ColumnName = "FaceSlot"
        Me.DataColumn901.DataType = GetType(Short)
        '
        'DataColumn902
        '
        Me.DataColumn902.ColumnName = "HairSlot"
        Me.DataColumn902.DataType = GetType(Short)
        '
        'DataColumn903
        '
        Me.DataColumn903.ColumnName = "Activation_Hair"
        Me.DataColumn903.DataType = GetType(Short)
        '
        'DataColumn904
        '
        Me.DataColumn904.ColumnName = "LinkingFace"
        Me.DataColumn904.DataType = GetType(Boolean)
        '
        'DataColumn905
        '
        Me.DataColumn905.ColumnName = "LinkingHair"
        Me.DataColumn905.DataType = GetType(Boolean)
        '
        'DataColumn906
        '
        Me.DataColumn906.ColumnName = "FaceMode"
        '
        'DataColumn907
        '
        Me.DataColumn907.ColumnName = "CRonaldoDribble"
        Me.DataColumn907.DataType = GetType(Boolean)
        '
        'DataColumn908
        '
        Me.DataColumn908.ColumnName = "FlipFlapDribble"
        Me.DataColumn908.DataType = GetType(Boolean)
        '
        'DataColumn909
        '
        Me.DataColumn909.ColumnName = "PlayerType"
        '
        'DataColumn910
        '
        Me.DataColumn910.ColumnName = "FBR"
        Me.DataColumn910.DataType = GetType(Boolean)
        '
        'DataColumn911
        '
        Me.DataColumn911.ColumnName = "CFBR"
        Me.DataColumn911.DataType = GetType(Integer)
        '
        'DataColumn912
        '
        Me.DataColumn912.ColumnName = "FBL"
        Me.DataColumn912.DataType = GetType(Boolean)
        '
        'DataColumn913
        '
        Me.DataColumn913.ColumnName = "CFBL"
        Me.DataColumn913.DataType = GetType(Integer)
        '
        'DataColumn914
        '
        Me.DataColumn914.ColumnName = "WBR"
        Me.DataColumn914.DataType = GetType(Boolean)
        '
        'DataColumn915
        '
        Me.DataColumn915.ColumnName = "CWBR"
        Me.DataColumn915.DataType = GetType(Integer)
        '
        'DataColumn916
        '
        Me.DataColumn916.ColumnName = "WBL"
        Me.DataColumn916.DataType = GetType(Boolean)
        '
        'DataColumn917
        '
        Me.DataColumn917.ColumnName = "CWBL"
        Me.DataColumn917.DataType = GetType(Integer)
        '
        'DataColumn918
        '
        Me.DataColumn918.ColumnName = "UnderShort"
        Me.DataColumn918.DataType = GetType(Boolean)
        '
        'DataColumn919
        '
        Me.DataColumn919.ColumnName = "ColorUnderShort"
        Me.DataColumn919.DataType = GetType(Integer)
        '
        'DataColumn920
        '
        Me.DataColumn920.ColumnName = "Tape"
        Me.DataColumn920.DataType = GetType(Boolean)
        '
        'DataColumn921
        '
        Me.DataColumn921.ColumnName = "UniformSocks"
        Me.DataColumn921.DataType = GetType(Integer)
        '
        'DataColumn922
        '
        Me.DataColumn922.ColumnName = "UniformSleeves"
        Me.DataColumn922.DataType = GetType(Integer)
        '
        'DataColumn923
        '
        Me.DataColumn923.ColumnName = "NeckLength"
        Me.DataColumn923.DataType = GetType(Integer)
        '
        'DataColumn924
        '
        Me.DataColumn924.ColumnName = "NeckWidth"
        Me.DataColumn924.DataType = GetType(Integer)
        '
        'DataColumn925
        '
        Me.DataColumn925.ColumnName = "ShoulderHeight"
        Me.DataColumn925.DataType = GetType(Integer)
        '
        'DataColumn926
        '
        Me.DataColumn926.ColumnName = "ShoulderWidth"
        Me.DataColumn926.DataType = GetType(Integer)
        '
        'DataColumn927
        '
        Me.DataColumn927.ColumnName = "Chest"
        Me.DataColumn927.DataType = GetType(Integer)
        '
        'DataColumn928
        '
        Me.DataColumn928.ColumnName = "Waist"
        Me.DataColumn928.DataType = GetType(Integer)
        '
        'DataColumn929
        '
        Me.DataColumn929.ColumnName = "Arm"
    End Sub

End Class
