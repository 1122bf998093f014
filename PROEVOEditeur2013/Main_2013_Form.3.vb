Imports System
Imports System.Drawing
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Data
Imports VB = Microsoft.VisualBasic
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing.Printing
Imports System.Net.Mail
Imports System.Net.Mime.MediaTypeNames
Imports System.Net.Mime
Imports ComponentFactory.Krypton.Toolkit
Imports ListViewEx
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Security.Cryptography
Imports System.Collections.Generic
Imports PES2013Lib
Imports PesInfo
Imports System.Xml.Serialization
Imports DevExpress.XtraEditors
Imports DevExpress.Data


Partial Public Class Main_2013_Form
	Inherits PESLib.Player.FormExtended


#Region "Form Designer"
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart19()
		Me.DataColumn929.DataType = System.Type.GetType("System.Int32")
		'
		'DataColumn930
		'
		Me.DataColumn930.ColumnName = "LegCirc"
		Me.DataColumn930.DataType = System.Type.GetType("System.Int32")
		'
		'DataColumn931
		'
		Me.DataColumn931.ColumnName = "Calf"
		Me.DataColumn931.DataType = System.Type.GetType("System.Int32")
		'
		'DataColumn932
		'
		Me.DataColumn932.ColumnName = "LegLength"
		Me.DataColumn932.DataType = System.Type.GetType("System.Int32")
		'
		'DataColumn933
		'
		Me.DataColumn933.ColumnName = "HeadLength"
		Me.DataColumn933.DataType = System.Type.GetType("System.Int32")
		'
		'DataColumn934
		'
		Me.DataColumn934.ColumnName = "HeadWidth"
		Me.DataColumn934.DataType = System.Type.GetType("System.Int32")
		'
		'DataColumn935
		'
		Me.DataColumn935.ColumnName = "HeadDepth"
		Me.DataColumn935.DataType = System.Type.GetType("System.Int32")
		'
		'DataColumn936
		'
		Me.DataColumn936.ColumnName = "SkinColor"
		Me.DataColumn936.DataType = System.Type.GetType("System.Int32")
		'
		'DataColumn937
		'
		Me.DataColumn937.ColumnName = "SkinTexture"
		Me.DataColumn937.DataType = System.Type.GetType("System.Int32")
		'
		'DataColumn938
		'
		Me.DataColumn938.ColumnName = "FaceKitserver"
		'
		'DataColumn939
		'
		Me.DataColumn939.ColumnName = "HairKitserver"
		'
		'DataColumn940
		'
		Me.DataColumn940.ColumnName = "BootKitserver"
		'
		'DataColumn941
		'
		Me.DataColumn941.ColumnName = "ActiveCallname"
		Me.DataColumn941.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn942
		'
		Me.DataColumn942.ColumnName = "Reputation"
		Me.DataColumn942.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn943
		'
		Me.DataColumn943.ColumnName = "ChipBall"
		Me.DataColumn943.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn944
		'
		Me.DataColumn944.ColumnName = "SpecialStepOver"
		Me.DataColumn944.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn945
		'
		Me.DataColumn945.ColumnName = "CruyffTurn"
		Me.DataColumn945.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn946
		'
		Me.DataColumn946.ColumnName = "OneFootedRoulette"
		Me.DataColumn946.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn947
		'
		Me.DataColumn947.ColumnName = "ClassicalRoulette"
		Me.DataColumn947.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn948
		'
		Me.DataColumn948.ColumnName = "SpecialCurling"
		Me.DataColumn948.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn949
		'
		Me.DataColumn949.ColumnName = "S14"
		Me.DataColumn949.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn950
		'
		Me.DataColumn950.ColumnName = "S15"
		Me.DataColumn950.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn951
		'
		Me.DataColumn951.ColumnName = "S16"
		Me.DataColumn951.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn952
		'
		Me.DataColumn952.ColumnName = "S17"
		Me.DataColumn952.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn953
		'
		Me.DataColumn953.ColumnName = "S18"
		Me.DataColumn953.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn954
		'
		Me.DataColumn954.ColumnName = "S19"
		Me.DataColumn954.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn955
		'
		Me.DataColumn955.ColumnName = "S20"
		Me.DataColumn955.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn956
		'
		Me.DataColumn956.ColumnName = "S21"
		Me.DataColumn956.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn957
		'
		Me.DataColumn957.ColumnName = "S22"
		Me.DataColumn957.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn958
		'
		Me.DataColumn958.ColumnName = "S23"
		Me.DataColumn958.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn959
		'
		Me.DataColumn959.ColumnName = "P01"
		Me.DataColumn959.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn960
		'
		Me.DataColumn960.ColumnName = "P02"
		Me.DataColumn960.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn961
		'
		Me.DataColumn961.ColumnName = "P03"
		Me.DataColumn961.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn962
		'
		Me.DataColumn962.ColumnName = "P04"
		Me.DataColumn962.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn963
		'
		Me.DataColumn963.ColumnName = "P05"
		Me.DataColumn963.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn964
		'
		Me.DataColumn964.ColumnName = "P06"
		Me.DataColumn964.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn965
		'
		Me.DataColumn965.ColumnName = "P07"
		Me.DataColumn965.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn966
		'
		Me.DataColumn966.ColumnName = "P08"
		Me.DataColumn966.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn967
		'
		Me.DataColumn967.ColumnName = "P09"
		Me.DataColumn967.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn968
		'
		Me.DataColumn968.ColumnName = "P10"
		Me.DataColumn968.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn969
		'
		Me.DataColumn969.ColumnName = "P11"
		Me.DataColumn969.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn970
		'
		Me.DataColumn970.ColumnName = "P12"
		Me.DataColumn970.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn971
		'
		Me.DataColumn971.ColumnName = "P13"
		Me.DataColumn971.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn972
		'
		Me.DataColumn972.ColumnName = "P14"
		Me.DataColumn972.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn973
		'
		Me.DataColumn973.ColumnName = "P15"
		Me.DataColumn973.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn974
		'
		Me.DataColumn974.ColumnName = "P16"
		Me.DataColumn974.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn975
		'
		Me.DataColumn975.ColumnName = "P17"
		Me.DataColumn975.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn976
		'
		Me.DataColumn976.ColumnName = "P18"
		Me.DataColumn976.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn977
		'
		Me.DataColumn977.ColumnName = "P19"
		Me.DataColumn977.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn978
		'
		Me.DataColumn978.ColumnName = "P20"
		Me.DataColumn978.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn979
		'
		Me.DataColumn979.ColumnName = "P21"
		Me.DataColumn979.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn980
		'
		Me.DataColumn980.ColumnName = "Attack_Level"
		Me.DataColumn980.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn981
		'
		Me.DataColumn981.ColumnName = "Activation_Face"
		Me.DataColumn981.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn982
		'
		Me.DataColumn982.ColumnName = "Untucked"
		Me.DataColumn982.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn983
		'
		Me.DataColumn983.ColumnName = "Tight_kit"
		Me.DataColumn983.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn984
		'
		Me.DataColumn984.ColumnName = "Numero_Other"
		'
		'DataColumn985
		'
		Me.DataColumn985.ColumnName = "Eyes_Color1"
		Me.DataColumn985.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn986
		'
		Me.DataColumn986.ColumnName = "Eyes_Color2"
		Me.DataColumn986.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn987
		'
		Me.DataColumn987.ColumnName = "Inners"
		Me.DataColumn987.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn988
		'
		Me.DataColumn988.ColumnName = "HairMode"
		'
		'DataColumn989
		'
		Me.DataColumn989.ColumnName = "Beard_Type"
		Me.DataColumn989.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn990
		'
		Me.DataColumn990.ColumnName = "Beard_Darkness"
		Me.DataColumn990.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn991
		'
		Me.DataColumn991.ColumnName = "Wrinkles"
		Me.DataColumn991.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn992
		'
		Me.DataColumn992.ColumnName = "Facial_Build"
		Me.DataColumn992.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn993
		'
		Me.DataColumn993.ColumnName = "Jaw_Width_Height"
		Me.DataColumn993.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn994
		'
		Me.DataColumn994.ColumnName = "Jaw_Width_Width"
		Me.DataColumn994.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1383
		'
		Me.DataColumn1383.ColumnName = "Cheekbone_Size"
		Me.DataColumn1383.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1384
		'
		Me.DataColumn1384.ColumnName = "Cheek_Size"
		Me.DataColumn1384.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1385
		'
		Me.DataColumn1385.ColumnName = "Face_Size"
		Me.DataColumn1385.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1386
		'
		Me.DataColumn1386.ColumnName = "Face_Position"
		Me.DataColumn1386.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1387
		'
		Me.DataColumn1387.ColumnName = "Forehead"
		Me.DataColumn1387.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1388
		'
		Me.DataColumn1388.ColumnName = "Eyebrow_Shape"
		Me.DataColumn1388.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1392
		'
		Me.DataColumn1392.ColumnName = "Eyebrow_Thickness"
		Me.DataColumn1392.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1393
		'
		Me.DataColumn1393.ColumnName = "Eyebrow_Type"
		Me.DataColumn1393.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1416
		'
		Me.DataColumn1416.ColumnName = "Brows_Angle"
		Me.DataColumn1416.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1417
		'
		Me.DataColumn1417.ColumnName = "Brows_Height"
		Me.DataColumn1417.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1742
		'
		Me.DataColumn1742.ColumnName = "Eyebrow_Spacing"
		Me.DataColumn1742.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1743
		'
		Me.DataColumn1743.ColumnName = "Brow_Lenght"
		Me.DataColumn1743.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1744
		'
		Me.DataColumn1744.ColumnName = "Brows_Depth_Forehead"
		Me.DataColumn1744.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1745
		'
		Me.DataColumn1745.ColumnName = "Brows_Darkness"
		Me.DataColumn1745.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1746
		'
		Me.DataColumn1746.ColumnName = "Eyebrow_Color"
		Me.DataColumn1746.DataType = System.Type.GetType("System.UInt32")
		'
		'DataColumn1747
		'
		Me.DataColumn1747.ColumnName = "Eyes"
		Me.DataColumn1747.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1748
		'
		Me.DataColumn1748.ColumnName = "Bottom_Eyelid"
		Me.DataColumn1748.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1749
		'
		Me.DataColumn1749.ColumnName = "Eye_Shape"
		Me.DataColumn1749.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1750
		'
		Me.DataColumn1750.ColumnName = "Eye_Size_Upper"
		Me.DataColumn1750.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1751
		'
		Me.DataColumn1751.ColumnName = "Eye_Size_Lower"
		Me.DataColumn1751.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1752
		'
		Me.DataColumn1752.ColumnName = "Eye_Width"
		Me.DataColumn1752.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1753
		'
		Me.DataColumn1753.ColumnName = "Eye_Position_Height"
		Me.DataColumn1753.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1754
		'
		Me.DataColumn1754.ColumnName = "Inner_Eye_Corner"
		Me.DataColumn1754.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1755
		'
		Me.DataColumn1755.ColumnName = "Eye_Corner"
		Me.DataColumn1755.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1756
		'
		Me.DataColumn1756.ColumnName = "Eyes_Depth"
		Me.DataColumn1756.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1757
		'
		Me.DataColumn1757.ColumnName = "Eyes_Pupil_Size"
		Me.DataColumn1757.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1758
		'
		Me.DataColumn1758.ColumnName = "Eye_Position_Distance"
		Me.DataColumn1758.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1759
		'
		Me.DataColumn1759.ColumnName = "Eyes_Pupil_Position_Vertical"
		Me.DataColumn1759.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1760
		'
		Me.DataColumn1760.ColumnName = "Eyes_Pupil_Position_Horizontal"
		Me.DataColumn1760.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1761
		'
		Me.DataColumn1761.ColumnName = "Ear_Shape"
		Me.DataColumn1761.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1762
		'
		Me.DataColumn1762.ColumnName = "Ears_Size_Lenght"
		Me.DataColumn1762.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1763
		'
		Me.DataColumn1763.ColumnName = "Ears_Size_Width"
		Me.DataColumn1763.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1764
		'
		Me.DataColumn1764.ColumnName = "Nose_Depth_Size1"
		Me.DataColumn1764.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1765
		'
		Me.DataColumn1765.ColumnName = "Nose_Depth_Size2"
		Me.DataColumn1765.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1766
		'
		Me.DataColumn1766.ColumnName = "Nasal_Bridge_Width_Lenght"
		Me.DataColumn1766.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1767
		'
		Me.DataColumn1767.ColumnName = "Nasal_Bridge_Width_Width"
		Me.DataColumn1767.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1768
		'
		Me.DataColumn1768.ColumnName = "Nasal_Bridge"
		Me.DataColumn1768.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1769
		'
		Me.DataColumn1769.ColumnName = "Nose_Angle"
		Me.DataColumn1769.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1770
		'
		Me.DataColumn1770.ColumnName = "Nostril_Shape_Angle"
		Me.DataColumn1770.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1771
		'
		Me.DataColumn1771.ColumnName = "Nostril_Shape_Thickness"
		Me.DataColumn1771.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1772
		'
		Me.DataColumn1772.ColumnName = "Nostril_Size"
		Me.DataColumn1772.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1773
		'
		Me.DataColumn1773.ColumnName = "Mouth_Type"
		Me.DataColumn1773.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1774
		'
		Me.DataColumn1774.ColumnName = "Mouth_Width"
		Me.DataColumn1774.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1775
		'
		Me.DataColumn1775.ColumnName = "Mouth_Position"
		Me.DataColumn1775.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1776
		'
		Me.DataColumn1776.ColumnName = "Mouth_Depth_Lip_Protusion"
		Me.DataColumn1776.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1777
		'
		Me.DataColumn1777.ColumnName = "Mouth_Depth"
		Me.DataColumn1777.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1778
		'
		Me.DataColumn1778.ColumnName = "Mouth_Upper_Lip_Thickness"
		Me.DataColumn1778.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1779
		'
		Me.DataColumn1779.ColumnName = "Mouth_Upper_Lip_Shape"
		Me.DataColumn1779.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1780
		'
		Me.DataColumn1780.ColumnName = "Mouth_Lower_Lip_Thickness"
		Me.DataColumn1780.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1781
		'
		Me.DataColumn1781.ColumnName = "Mouth_Lower_Lip_Shape"
		Me.DataColumn1781.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1782
		'
		Me.DataColumn1782.ColumnName = "Mouth_Shape"
		Me.DataColumn1782.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1783
		'
		Me.DataColumn1783.ColumnName = "Jaw_Lenght"
		Me.DataColumn1783.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1784
		'
		Me.DataColumn1784.ColumnName = "Jaw_Width"
		Me.DataColumn1784.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1785
		'
		Me.DataColumn1785.ColumnName = "Jaw_Depth"
		Me.DataColumn1785.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1786
		'
		Me.DataColumn1786.ColumnName = "Hair_Color1_R"
		Me.DataColumn1786.DataType = System.Type.GetType("System.UInt16")
		'
		'DataColumn1787
		'
		Me.DataColumn1787.ColumnName = "Hair_Color2_G"
		Me.DataColumn1787.DataType = System.Type.GetType("System.UInt16")
		'
		'DataColumn1788
		'
		Me.DataColumn1788.ColumnName = "Hair_Color3_B"
		Me.DataColumn1788.DataType = System.Type.GetType("System.UInt16")
		'
		'DataColumn1789
		'
		Me.DataColumn1789.Caption = "Accessory_Hair_Color1_R"
		Me.DataColumn1789.ColumnName = "Accessory_Hair_Color1_R"
		Me.DataColumn1789.DataType = System.Type.GetType("System.UInt16")
		'
		'DataColumn1790
		'
		Me.DataColumn1790.ColumnName = "Accessory_Hair_Color2_G"
		Me.DataColumn1790.DataType = System.Type.GetType("System.UInt16")
		'
		'DataColumn1791
		'
		Me.DataColumn1791.ColumnName = "Accessory_Hair_Color3_B"
		Me.DataColumn1791.DataType = System.Type.GetType("System.UInt16")
		'
		'DataColumn1792
		'
		Me.DataColumn1792.ColumnName = "Beard_Color1_R"
		Me.DataColumn1792.DataType = System.Type.GetType("System.UInt16")
		'
		'DataColumn1793
		'
		Me.DataColumn1793.ColumnName = "Beard_Color2_G"
		Me.DataColumn1793.DataType = System.Type.GetType("System.UInt16")
		'
		'DataColumn1794
		'
		Me.DataColumn1794.ColumnName = "Beard_Color3_B"
		Me.DataColumn1794.DataType = System.Type.GetType("System.UInt16")
		'
		'DataTable6
		'
		Me.DataTable6.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1795, Me.DataColumn1796, Me.DataColumn1797, Me.DataColumn1798, Me.DataColumn1799, Me.DataColumn1800, Me.DataColumn1801, Me.DataColumn1802, Me.DataColumn1803, Me.DataColumn1804, Me.DataColumn1805, Me.DataColumn1806, Me.DataColumn1807, Me.DataColumn1808, Me.DataColumn1809, Me.DataColumn1810, Me.DataColumn1811, Me.DataColumn1812, Me.DataColumn1813, Me.DataColumn1814, Me.DataColumn1815, Me.DataColumn1816, Me.DataColumn1817, Me.DataColumn1818, Me.DataColumn1819, Me.DataColumn1820, Me.DataColumn1821, Me.DataColumn1822, Me.DataColumn1823, Me.DataColumn1824, Me.DataColumn1825, Me.DataColumn1826, Me.DataColumn1827, Me.DataColumn1828, Me.DataColumn1829, Me.DataColumn1830, Me.DataColumn1831, Me.DataColumn1832, Me.DataColumn1833, Me.DataColumn1834, Me.DataColumn1835, Me.DataColumn1836, Me.DataColumn1837, Me.DataColumn1838, Me.DataColumn1839, Me.DataColumn1840, Me.DataColumn1841, Me.DataColumn1842, Me.DataColumn1843, Me.DataColumn1844, Me.DataColumn1845, Me.DataColumn1846, Me.DataColumn1847, Me.DataColumn1848, Me.DataColumn1849, Me.DataColumn1850, Me.DataColumn1851, Me.DataColumn1852, Me.DataColumn1853, Me.DataColumn1854, Me.DataColumn1855, Me.DataColumn1856, Me.DataColumn1857, Me.DataColumn1858, Me.DataColumn1859, Me.DataColumn1860, Me.DataColumn1861, Me.DataColumn1862, Me.DataColumn1863, Me.DataColumn1864, Me.DataColumn1865, Me.DataColumn1866, Me.DataColumn1867, Me.DataColumn1868, Me.DataColumn1869, Me.DataColumn1870, Me.DataColumn1871, Me.DataColumn1872, Me.DataColumn1873, Me.DataColumn1874, Me.DataColumn1875, Me.DataColumn1876, Me.DataColumn1877, Me.DataColumn1878, Me.DataColumn1879, Me.DataColumn1880, Me.DataColumn1881, Me.DataColumn1882, Me.DataColumn1883, Me.DataColumn1884, Me.DataColumn1885, Me.DataColumn1886, Me.DataColumn1887, Me.DataColumn1888, Me.DataColumn1889, Me.DataColumn1890, Me.DataColumn1891, Me.DataColumn1892, Me.DataColumn1893, Me.DataColumn1894, Me.DataColumn1895, Me.DataColumn1896, Me.DataColumn1897, Me.DataColumn1898, Me.DataColumn1899, Me.DataColumn1900, Me.DataColumn1901, Me.DataColumn1902, Me.DataColumn1903, Me.DataColumn1904, Me.DataColumn1905, Me.DataColumn1906, Me.DataColumn1907, Me.DataColumn1908, Me.DataColumn1909, Me.DataColumn1910, Me.DataColumn1911, Me.DataColumn1912, Me.DataColumn1913, Me.DataColumn1914, Me.DataColumn1915, Me.DataColumn1916, Me.DataColumn1917, Me.DataColumn1918, Me.DataColumn1919, Me.DataColumn1920, Me.DataColumn1921, Me.DataColumn1922, Me.DataColumn1923, Me.DataColumn1924, Me.DataColumn1925, Me.DataColumn1926})
		Me.DataTable6.TableName = "TableTeam"
		'
		'DataColumn1795
		'
		Me.DataColumn1795.ColumnName = "IDTeam"
		Me.DataColumn1795.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1796
		'
		Me.DataColumn1796.ColumnName = "TeamName1"
		'
		'DataColumn1797
		'
		Me.DataColumn1797.ColumnName = "TeamName2"
		'
		'DataColumn1798
		'
		Me.DataColumn1798.ColumnName = "TeamAbrev"
		'
		'DataColumn1799
		'
		Me.DataColumn1799.ColumnName = "Stadium"
		Me.DataColumn1799.DataType = System.Type.GetType("System.Int32")
		'
		'DataColumn1800
		'
		Me.DataColumn1800.ColumnName = "Chants"
		Me.DataColumn1800.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1801
		'
		Me.DataColumn1801.ColumnName = "Flags"
		Me.DataColumn1801.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1802
		'
		Me.DataColumn1802.ColumnName = "SlotFlag"
		Me.DataColumn1802.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1803
		'
		Me.DataColumn1803.ColumnName = "ActivChant"
		Me.DataColumn1803.DataType = System.Type.GetType("System.Boolean")
		'
		'DataColumn1804
		'
		Me.DataColumn1804.ColumnName = "Color1"
		'
		'DataColumn1805
		'
		Me.DataColumn1805.ColumnName = "Color2"
		'
		'DataColumn1806
		'
		Me.DataColumn1806.ColumnName = "Color3"
		'
		'DataColumn1807
		'
		Me.DataColumn1807.ColumnName = "ColorFlag"
		'
		'DataColumn1808
		'
		Me.DataColumn1808.ColumnName = "HomeStadium"
		'
		'DataColumn1809
		'
		Me.DataColumn1809.ColumnName = "Built"
		'
		'DataColumn1810
		'
		Me.DataColumn1810.ColumnName = "Capacity"
		'
		'DataColumn1811
		'
		Me.DataColumn1811.ColumnName = "City"
		'
		'DataColumn1812
		'
		Me.DataColumn1812.ColumnName = "HomeBall"
		'
		'DataColumn1813
		'
		Me.DataColumn1813.ColumnName = "GKHomeLoc"
		Me.DataColumn1813.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1814
		'
		Me.DataColumn1814.ColumnName = "GKAwayLoc"
		Me.DataColumn1814.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1815
		'
		Me.DataColumn1815.ColumnName = "PlHomeLoc"
		Me.DataColumn1815.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1816
		'
		Me.DataColumn1816.ColumnName = "PlAwayLoc"
		Me.DataColumn1816.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1817
		'
		Me.DataColumn1817.ColumnName = "ActivGKHome"
		Me.DataColumn1817.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1818
		'
		Me.DataColumn1818.ColumnName = "ActivGKAway"
		Me.DataColumn1818.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1819
		'
		Me.DataColumn1819.ColumnName = "ActivPlHOme"
		Me.DataColumn1819.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1820
		'
		Me.DataColumn1820.ColumnName = "ActivPlAway"
		Me.DataColumn1820.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1821
		'
		Me.DataColumn1821.ColumnName = "ID_Kits"
		Me.DataColumn1821.DataType = System.Type.GetType("System.UInt16")
		'
		'DataColumn1822
		'
		Me.DataColumn1822.ColumnName = "ID_Rosters"
		Me.DataColumn1822.DataType = System.Type.GetType("System.UInt16")
		'
		'DataColumn1823
		'
		Me.DataColumn1823.ColumnName = "ActivID1"
		Me.DataColumn1823.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1824
		'
		Me.DataColumn1824.ColumnName = "ActivID22"
		Me.DataColumn1824.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1825
		'
		Me.DataColumn1825.ColumnName = "IDLogo"
		Me.DataColumn1825.DataType = System.Type.GetType("System.Int32")
		'
		'DataColumn1826
		'
		Me.DataColumn1826.ColumnName = "GKHome3DModel"
		Me.DataColumn1826.DataType = System.Type.GetType("System.UInt16")
		'
		'DataColumn1827
		'
		Me.DataColumn1827.ColumnName = "GKHomeCollar"
		Me.DataColumn1827.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1828
		'
		Me.DataColumn1828.ColumnName = "GKHomeFlag"
		Me.DataColumn1828.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1829
		'
		Me.DataColumn1829.ColumnName = "GKHomeBackNameLoc"
		Me.DataColumn1829.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1830
		'
		Me.DataColumn1830.ColumnName = "GKHomeNameShape"
		Me.DataColumn1830.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1831
		'
		Me.DataColumn1831.ColumnName = "GKHomeShortNumPos"
		Me.DataColumn1831.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1832
		'
		Me.DataColumn1832.ColumnName = "GKHomeFrontNumPos"
		Me.DataColumn1832.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1833
		'
		Me.DataColumn1833.ColumnName = "GKHomeColor"
		'
		'DataColumn1834
		'
		Me.DataColumn1834.ColumnName = "PlHome3DModel"
		Me.DataColumn1834.DataType = System.Type.GetType("System.UInt16")
		'
		'DataColumn1835
		'
		Me.DataColumn1835.Caption = "PlHomeCollar"
		Me.DataColumn1835.ColumnName = "PlHomeCollar"
		Me.DataColumn1835.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1836
		'
		Me.DataColumn1836.ColumnName = "PlHomeFlag"
		Me.DataColumn1836.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1837
		'
		Me.DataColumn1837.ColumnName = "PlHomeBackNameLoc"
		Me.DataColumn1837.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1838
		'
		Me.DataColumn1838.ColumnName = "PlHomeNameShape"
		Me.DataColumn1838.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1839
		'
		Me.DataColumn1839.ColumnName = "PlHomeShortNumPos"
		Me.DataColumn1839.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1840
		'
		Me.DataColumn1840.ColumnName = "PlHomeFrontNumPos"
		Me.DataColumn1840.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1841
		'
		Me.DataColumn1841.ColumnName = "PlHomeColor"
		'
		'DataColumn1842
		'
		Me.DataColumn1842.ColumnName = "GKAway3DModel"
		Me.DataColumn1842.DataType = System.Type.GetType("System.UInt16")
		'
		'DataColumn1843
		'
		Me.DataColumn1843.ColumnName = "GKAwayCollar"
		Me.DataColumn1843.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1844
		'
		Me.DataColumn1844.ColumnName = "GKAwayFlag"
		Me.DataColumn1844.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1845
		'
		Me.DataColumn1845.ColumnName = "GKAwayBackNameLoc"
		Me.DataColumn1845.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1846
		'
		Me.DataColumn1846.ColumnName = "GKAwayNameShape"
		Me.DataColumn1846.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1847
		'
		Me.DataColumn1847.ColumnName = "GKAwayShortNumPos"
		Me.DataColumn1847.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1848
		'
		Me.DataColumn1848.ColumnName = "GKAwayFrontNumPos"
		Me.DataColumn1848.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1849
		'
		Me.DataColumn1849.ColumnName = "GKAwayColor"
		'
		'DataColumn1850
		'
		Me.DataColumn1850.ColumnName = "PlAway3DModel"
		Me.DataColumn1850.DataType = System.Type.GetType("System.UInt16")
		'
		'DataColumn1851
		'
		Me.DataColumn1851.ColumnName = "PlAwayCollar"
		Me.DataColumn1851.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1852
		'
		Me.DataColumn1852.ColumnName = "PlAwayFlag"
		Me.DataColumn1852.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1853
		'
		Me.DataColumn1853.ColumnName = "PlAwayBackNameLoc"
		Me.DataColumn1853.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1854
		'
		Me.DataColumn1854.ColumnName = "PlAwayNameShape"
		Me.DataColumn1854.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1855
		'
		Me.DataColumn1855.ColumnName = "PlAwayShortNumPos"
		Me.DataColumn1855.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1856
		'
		Me.DataColumn1856.ColumnName = "PlAwayFrontNumPos"
		Me.DataColumn1856.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1857
		'
		Me.DataColumn1857.ColumnName = "PlAwayColor"
		'
		'DataColumn1858
		'
		Me.DataColumn1858.ColumnName = "ID3"
		Me.DataColumn1858.DataType = System.Type.GetType("System.UInt16")
		'
		'DataColumn1859
		'
		Me.DataColumn1859.ColumnName = "ID"
		Me.DataColumn1859.DataType = System.Type.GetType("System.UInt16")
		'
		'DataColumn1860
		'
		Me.DataColumn1860.ColumnName = "GKHomeSleeve"
		Me.DataColumn1860.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1861
		'
		Me.DataColumn1861.ColumnName = "PlHomeSleeve"
		Me.DataColumn1861.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1862
		'
		Me.DataColumn1862.ColumnName = "GKAwaySleeve"
		Me.DataColumn1862.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1863
		'
		Me.DataColumn1863.ColumnName = "PlAwaySleeve"
		Me.DataColumn1863.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1864
		'
		Me.DataColumn1864.ColumnName = "TeamName_French"
		'
		'DataColumn1865
		'
		Me.DataColumn1865.ColumnName = "TeamName_German"
		'
		'DataColumn1866
		'
		Me.DataColumn1866.ColumnName = "TeamName_Italian"
		'
		'DataColumn1867
		'
		Me.DataColumn1867.ColumnName = "TeamName_Spanish"
		'
		'DataColumn1868
		'
		Me.DataColumn1868.ColumnName = "TeamName_Portugues"
		'
		'DataColumn1869
		'
		Me.DataColumn1869.ColumnName = "TeamName_Japanese"
		'
		'DataColumn1870
		'
		Me.DataColumn1870.ColumnName = "TeamName_Korean"
		'
		'DataColumn1871
		'
		Me.DataColumn1871.ColumnName = "TeamName_Chinese"
		'
		'DataColumn1872
		'
		Me.DataColumn1872.ColumnName = "TeamName_USA"
		'
		'DataColumn1873
		'
		Me.DataColumn1873.ColumnName = "TeamName_Polish"
		'
		'DataColumn1874
		'
		Me.DataColumn1874.ColumnName = "TeamName_Mexican"
		'
		'DataColumn1875
		'
		Me.DataColumn1875.ColumnName = "TeamName_Russian"
		'
		'DataColumn1876
		'
		Me.DataColumn1876.ColumnName = "TeamName_Greek"
		'
		'DataColumn1877
		'
		Me.DataColumn1877.ColumnName = "TeamName_Swedish"
		'
		'DataColumn1878
		'
		Me.DataColumn1878.ColumnName = "TeamName_Dutch"
		'
		'DataColumn1879
		'
		Me.DataColumn1879.ColumnName = "Red_1"
		Me.DataColumn1879.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1880
		'
		Me.DataColumn1880.ColumnName = "Green_1"
		Me.DataColumn1880.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1881
		'
		Me.DataColumn1881.ColumnName = "Blue_1"
		Me.DataColumn1881.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1882
		'
		Me.DataColumn1882.ColumnName = "Offset_Banner"
		Me.DataColumn1882.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1883
		'
		Me.DataColumn1883.ColumnName = "GKHomeBack_Num_Pos_LR"
		Me.DataColumn1883.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1884
		'
		Me.DataColumn1884.ColumnName = "GKHomeBack_Num_Size"
		Me.DataColumn1884.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1885
		'
		Me.DataColumn1885.ColumnName = "GKHomeFront_Num_Pos_UD"
		Me.DataColumn1885.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1886
		'
		Me.DataColumn1886.ColumnName = "GKHomeFront_Num_Pos_LR"
		Me.DataColumn1886.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1887
		'
		Me.DataColumn1887.ColumnName = "GKHomeShort_Num_Size"
		Me.DataColumn1887.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1888
		'
		Me.DataColumn1888.ColumnName = "GKHomeShort_Num_Pos_LR"
		Me.DataColumn1888.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1889
		'
		Me.DataColumn1889.ColumnName = "GKHomeShort_Num_Pos_UD"
		Me.DataColumn1889.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1890
		'
		Me.DataColumn1890.ColumnName = "GKHome_Font_Pos"
		Me.DataColumn1890.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1891
		'
		Me.DataColumn1891.ColumnName = "GKHome_Font_Size"
		Me.DataColumn1891.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1892
		'
		Me.DataColumn1892.ColumnName = "GKHome_Tecfit"
		Me.DataColumn1892.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1893
		'
		Me.DataColumn1893.ColumnName = "PlHomeBack_Num_Pos_LR"
		Me.DataColumn1893.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1894
		'
		Me.DataColumn1894.ColumnName = "PlHomeBack_Num_Size"
		Me.DataColumn1894.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1895
		'
		Me.DataColumn1895.ColumnName = "PlHomeFront_Num_Pos_UD"
		Me.DataColumn1895.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1896
		'
		Me.DataColumn1896.ColumnName = "PlHomeFront_Num_Pos_LR"
		Me.DataColumn1896.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1897
		'
		Me.DataColumn1897.ColumnName = "PlHomeShort_Num_Size"
		Me.DataColumn1897.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1898
		'
		Me.DataColumn1898.ColumnName = "PlHomeShort_Num_Pos_LR"
		Me.DataColumn1898.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1899
		'
		Me.DataColumn1899.ColumnName = "PlHomeShort_Num_Pos_UD"
		Me.DataColumn1899.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1900
		'
		Me.DataColumn1900.ColumnName = "PlHome_Font_Pos"
		Me.DataColumn1900.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1901
		'
		Me.DataColumn1901.ColumnName = "PlHome_Font_Size"
		Me.DataColumn1901.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1902
		'
		Me.DataColumn1902.ColumnName = "PlHome_Tecfit"
		Me.DataColumn1902.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1903
		'
		Me.DataColumn1903.ColumnName = "GKAwayBack_Num_Pos_LR"
		Me.DataColumn1903.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1904
		'
		Me.DataColumn1904.ColumnName = "GKAwayBack_Num_Size"
		Me.DataColumn1904.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1905
		'
		Me.DataColumn1905.ColumnName = "GKAwayFront_Num_Pos_UD"
		Me.DataColumn1905.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1906
		'
		Me.DataColumn1906.ColumnName = "GKAwayFront_Num_Pos_LR"
		Me.DataColumn1906.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1907
		'
		Me.DataColumn1907.ColumnName = "GKAwayShort_Num_Size"
		Me.DataColumn1907.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1908
		'
		Me.DataColumn1908.ColumnName = "GKAwayShort_Num_Pos_LR"
		Me.DataColumn1908.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1909
		'
		Me.DataColumn1909.ColumnName = "GKAwayShort_Num_Pos_UD"
		Me.DataColumn1909.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1910
		'
		Me.DataColumn1910.ColumnName = "GKAway_Font_Pos"
		Me.DataColumn1910.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1911
		'
		Me.DataColumn1911.ColumnName = "GKAway_Font_Size"
		Me.DataColumn1911.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1912
		'
		Me.DataColumn1912.ColumnName = "GKAway_Tecfit"
		Me.DataColumn1912.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1913
		'
		Me.DataColumn1913.ColumnName = "PlAwayBack_Num_Pos_LR"
		Me.DataColumn1913.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1914
		'
		Me.DataColumn1914.ColumnName = "PlAwayBack_Num_Size"
		Me.DataColumn1914.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1915
		'
		Me.DataColumn1915.ColumnName = "PlAwayFront_Num_Pos_UD"
		Me.DataColumn1915.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1916
		'
		Me.DataColumn1916.ColumnName = "PlAwayFront_Num_Pos_LR"
		Me.DataColumn1916.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1917
		'
		Me.DataColumn1917.ColumnName = "PlAwayShort_Num_Size"
		Me.DataColumn1917.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1918
		'
		Me.DataColumn1918.ColumnName = "PlAwayShort_Num_Pos_LR"
		Me.DataColumn1918.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1919
		'
		Me.DataColumn1919.ColumnName = "PlAwayShort_Num_Pos_UD"
		Me.DataColumn1919.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1920
		'
		Me.DataColumn1920.ColumnName = "PlAway_Font_Pos"
		Me.DataColumn1920.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1921
		'
		Me.DataColumn1921.ColumnName = "PlAway_Font_Size"
		Me.DataColumn1921.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1922
		'
		Me.DataColumn1922.ColumnName = "PlAway_Tecfit"
		Me.DataColumn1922.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1923
		'
		Me.DataColumn1923.ColumnName = "TeamName_Brasilian"
		'
		'DataColumn1924
		'
		Me.DataColumn1924.ColumnName = "TeamName_Turkish"
		'
		'DataColumn1925
		'
		Me.DataColumn1925.ColumnName = "TeamName_Unk"
		'
		'DataColumn1926
		'
		Me.DataColumn1926.ColumnName = "ID_Formation"
		Me.DataColumn1926.DataType = System.Type.GetType("System.UInt32")
		'
		'DataTable7
		'
		Me.DataTable7.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1927, Me.DataColumn1928, Me.DataColumn1929, Me.DataColumn1930, Me.DataColumn1931, Me.DataColumn1932, Me.DataColumn1933, Me.DataColumn1934, Me.DataColumn1935, Me.DataColumn1936, Me.DataColumn1937, Me.DataColumn1938, Me.DataColumn1939, Me.DataColumn1940, Me.DataColumn1941, Me.DataColumn1942, Me.DataColumn1943, Me.DataColumn1944, Me.DataColumn1945, Me.DataColumn1946, Me.DataColumn1947, Me.DataColumn1948, Me.DataColumn1949, Me.DataColumn1950, Me.DataColumn1951, Me.DataColumn1952, Me.DataColumn1953, Me.DataColumn1954, Me.DataColumn1955, Me.DataColumn1956, Me.DataColumn1957, Me.DataColumn1958, Me.DataColumn1959, Me.DataColumn1960, Me.DataColumn1961, Me.DataColumn1962, Me.DataColumn1963, Me.DataColumn1964, Me.DataColumn1965, Me.DataColumn1966, Me.DataColumn1967, Me.DataColumn1968, Me.DataColumn1969, Me.DataColumn1970, Me.DataColumn1971, Me.DataColumn1972, Me.DataColumn1973, Me.DataColumn1974, Me.DataColumn1975, Me.DataColumn1976, Me.DataColumn1977, Me.DataColumn1978, Me.DataColumn1979, Me.DataColumn1980, Me.DataColumn1981, Me.DataColumn1982, Me.DataColumn1983, Me.DataColumn1984, Me.DataColumn1985, Me.DataColumn1986})
		Me.DataTable7.TableName = "TableFormationTmp1"
		'
		'DataColumn1927
		'
		Me.DataColumn1927.ColumnName = "Nom"
		'
		'DataColumn1928
		'
		Me.DataColumn1928.ColumnName = "N°"
		Me.DataColumn1928.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1929
		'
		Me.DataColumn1929.ColumnName = "IDJoueur"
		Me.DataColumn1929.DataType = System.Type.GetType("System.Int32")
		'
		'DataColumn1930
		'
		Me.DataColumn1930.ColumnName = "Index"
		Me.DataColumn1930.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1931
		'
		Me.DataColumn1931.ColumnName = "IDLigne"
		Me.DataColumn1931.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1932
		'
		Me.DataColumn1932.ColumnName = "PositionEnre"
		'
		'DataColumn1933
		'
		Me.DataColumn1933.ColumnName = "PlayerPositionX"
		Me.DataColumn1933.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1934
		'
		Me.DataColumn1934.ColumnName = "PlayerPositionY"
		Me.DataColumn1934.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1935
		'
		Me.DataColumn1935.ColumnName = "PlayerPosition"
		Me.DataColumn1935.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1936
		'
		Me.DataColumn1936.ColumnName = "AttackArrow"
		Me.DataColumn1936.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1937
		'
		Me.DataColumn1937.ColumnName = "Defence"
		Me.DataColumn1937.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1938
		'
		Me.DataColumn1938.ColumnName = "Marking"
		Me.DataColumn1938.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1939
		'
		Me.DataColumn1939.ColumnName = "PlayerPositionXPA"
		Me.DataColumn1939.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1940
		'
		Me.DataColumn1940.ColumnName = "PlayerPositionYPA"
		Me.DataColumn1940.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1941
		'
		Me.DataColumn1941.ColumnName = "PlayerPositionPA"
		Me.DataColumn1941.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1942
		'
		Me.DataColumn1942.ColumnName = "AttackArrowPA"
		Me.DataColumn1942.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1943
		'
		Me.DataColumn1943.ColumnName = "DefencePA"
		Me.DataColumn1943.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1944
		'
		Me.DataColumn1944.ColumnName = "MarkingPA"
		Me.DataColumn1944.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1945
		'
		Me.DataColumn1945.ColumnName = "PlayerPositionXPB"
		Me.DataColumn1945.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1946
		'
		Me.DataColumn1946.ColumnName = "PlayerPositionYPB"
		Me.DataColumn1946.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1947
		'
		Me.DataColumn1947.ColumnName = "PlayerPositionPB"
		Me.DataColumn1947.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1948
		'
		Me.DataColumn1948.ColumnName = "AttackArrowPB"
		Me.DataColumn1948.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1949
		'
		Me.DataColumn1949.ColumnName = "DefencePB"
		Me.DataColumn1949.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1950
		'
		Me.DataColumn1950.ColumnName = "MarkingPB"
		Me.DataColumn1950.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1951
		'
		Me.DataColumn1951.ColumnName = "FKL"
		Me.DataColumn1951.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1952
		'
		Me.DataColumn1952.ColumnName = "FKS"
		Me.DataColumn1952.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1953
		'
		Me.DataColumn1953.ColumnName = "FK2"
		Me.DataColumn1953.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1954
		'
		Me.DataColumn1954.ColumnName = "CKL"
		Me.DataColumn1954.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1955
		'
		Me.DataColumn1955.ColumnName = "CKR"
		Me.DataColumn1955.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1956
		'
		Me.DataColumn1956.ColumnName = "Pen"
		Me.DataColumn1956.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1957
		'
		Me.DataColumn1957.ColumnName = "Cap"
		Me.DataColumn1957.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1958
		'
		Me.DataColumn1958.ColumnName = "GamePlanB"
		Me.DataColumn1958.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1959
		'
		Me.DataColumn1959.ColumnName = "GamePlanA"
		Me.DataColumn1959.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1960
		'
		Me.DataColumn1960.ColumnName = "GamePlanX"
		Me.DataColumn1960.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1961
		'
		Me.DataColumn1961.ColumnName = "GamePlanY"
		Me.DataColumn1961.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1962
		'
		Me.DataColumn1962.ColumnName = "JoueurMontantAttaque"
		Me.DataColumn1962.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1963
		'
		Me.DataColumn1963.ColumnName = "ModifierPlanJeu"
		Me.DataColumn1963.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1964
		'
		Me.DataColumn1964.ColumnName = "ChgtAD"
		Me.DataColumn1964.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1965
		'
		Me.DataColumn1965.ColumnName = "LigneArriereN"
		Me.DataColumn1965.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1966
		'
		Me.DataColumn1966.ColumnName = "HorsJeuN"
		Me.DataColumn1966.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1967
		'
		Me.DataColumn1967.ColumnName = "LigneArriereA"
		Me.DataColumn1967.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1968
		'
		Me.DataColumn1968.ColumnName = "HorsJeuA"
		Me.DataColumn1968.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1969
		'
		Me.DataColumn1969.ColumnName = "LigneArriereB"
		Me.DataColumn1969.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1970
		'
		Me.DataColumn1970.ColumnName = "HorsJeuB"
		Me.DataColumn1970.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1971
		'
		Me.DataColumn1971.ColumnName = "OverlapCB"
		Me.DataColumn1971.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1972
		'
		Me.DataColumn1972.ColumnName = "JoueurMontantAttaque2"
		Me.DataColumn1972.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1973
		'
		Me.DataColumn1973.ColumnName = "JoueurMontantAttaque3"
		Me.DataColumn1973.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1974
		'
		Me.DataColumn1974.ColumnName = "GK"
		'
		'DataColumn1975
		'
		Me.DataColumn1975.ColumnName = "SWP"
		'
		'DataColumn1976
		'
		Me.DataColumn1976.ColumnName = "CB"
		'
		'DataColumn1977
		'
		Me.DataColumn1977.ColumnName = "SB"
		'
		'DataColumn1978
		'
		Me.DataColumn1978.ColumnName = "DMF"
		'
		'DataColumn1979
		'
		Me.DataColumn1979.ColumnName = "WB"
		'
		'DataColumn1980
		'
		Me.DataColumn1980.ColumnName = "CMF"
		'
		'DataColumn1981
		'
		Me.DataColumn1981.ColumnName = "SMF"
		'
		'DataColumn1982
		'
		Me.DataColumn1982.ColumnName = "AMF"
		'
		'DataColumn1983
		'
		Me.DataColumn1983.ColumnName = "WF"
		'
		'DataColumn1984
		'
		Me.DataColumn1984.ColumnName = "SS"
		'
		'DataColumn1985
		'
		Me.DataColumn1985.ColumnName = "CF"
		'
		'DataColumn1986
		'
		Me.DataColumn1986.ColumnName = "PlayerOrder"
		Me.DataColumn1986.DataType = System.Type.GetType("System.Int16")
		'
		'DataTable9
		'
		Me.DataTable9.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1987, Me.DataColumn1988, Me.DataColumn1989, Me.DataColumn1990, Me.DataColumn1991, Me.DataColumn1992, Me.DataColumn1993, Me.DataColumn1994, Me.DataColumn1995, Me.DataColumn1996, Me.DataColumn1997, Me.DataColumn1998, Me.DataColumn1999, Me.DataColumn2000, Me.DataColumn2001, Me.DataColumn2002, Me.DataColumn2003, Me.DataColumn2004, Me.DataColumn2005, Me.DataColumn2006, Me.DataColumn2007, Me.DataColumn2008, Me.DataColumn2009, Me.DataColumn2010, Me.DataColumn2011, Me.DataColumn2012, Me.DataColumn2013, Me.DataColumn2014, Me.DataColumn2015, Me.DataColumn2016, Me.DataColumn2017, Me.DataColumn2018, Me.DataColumn2019, Me.DataColumn2020, Me.DataColumn2021, Me.DataColumn2022, Me.DataColumn2023, Me.DataColumn2024, Me.DataColumn2025, Me.DataColumn2026, Me.DataColumn2027, Me.DataColumn2028, Me.DataColumn2029, Me.DataColumn2030, Me.DataColumn2031, Me.DataColumn2032, Me.DataColumn2033, Me.DataColumn2034, Me.DataColumn2035, Me.DataColumn2036, Me.DataColumn2037, Me.DataColumn2038, Me.DataColumn2039, Me.DataColumn2040, Me.DataColumn2041, Me.DataColumn2042, Me.DataColumn2043, Me.DataColumn2044, Me.DataColumn2045, Me.DataColumn2046})
		Me.DataTable9.TableName = "TableFormationTmp2"
		'
		'DataColumn1987
		'
		Me.DataColumn1987.ColumnName = "Nom"
		'
		'DataColumn1988
		'
		Me.DataColumn1988.ColumnName = "N°"
		Me.DataColumn1988.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1989
		'
		Me.DataColumn1989.ColumnName = "IDJoueur"
		Me.DataColumn1989.DataType = System.Type.GetType("System.Int32")
		'
		'DataColumn1990
		'
		Me.DataColumn1990.ColumnName = "Index"
		Me.DataColumn1990.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1991
		'
		Me.DataColumn1991.ColumnName = "IDLigne"
		Me.DataColumn1991.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1992
		'
		Me.DataColumn1992.ColumnName = "PositionEnre"
		'
		'DataColumn1993
		'
		Me.DataColumn1993.ColumnName = "PlayerPositionX"
		Me.DataColumn1993.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1994
		'
		Me.DataColumn1994.ColumnName = "PlayerPositionY"
		Me.DataColumn1994.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1995
		'
		Me.DataColumn1995.ColumnName = "PlayerPosition"
		Me.DataColumn1995.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1996
		'
		Me.DataColumn1996.ColumnName = "AttackArrow"
		Me.DataColumn1996.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1997
		'
		Me.DataColumn1997.ColumnName = "Defence"
		Me.DataColumn1997.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1998
		'
		Me.DataColumn1998.ColumnName = "Marking"
		Me.DataColumn1998.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn1999
		'
		Me.DataColumn1999.ColumnName = "PlayerPositionXPA"
		Me.DataColumn1999.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2000
		'
		Me.DataColumn2000.ColumnName = "PlayerPositionYPA"
		Me.DataColumn2000.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2001
		'
		Me.DataColumn2001.ColumnName = "PlayerPositionPA"
		Me.DataColumn2001.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2002
		'
		Me.DataColumn2002.ColumnName = "AttackArrowPA"
		Me.DataColumn2002.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2003
		'
		Me.DataColumn2003.ColumnName = "DefencePA"
		Me.DataColumn2003.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2004
		'
		Me.DataColumn2004.ColumnName = "MarkingPA"
		Me.DataColumn2004.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2005
		'
		Me.DataColumn2005.ColumnName = "PlayerPositionXPB"
		Me.DataColumn2005.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2006
		'
		Me.DataColumn2006.ColumnName = "PlayerPositionYPB"
		Me.DataColumn2006.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2007
		'
		Me.DataColumn2007.ColumnName = "PlayerPositionPB"
		Me.DataColumn2007.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2008
		'
		Me.DataColumn2008.ColumnName = "AttackArrowPB"
		Me.DataColumn2008.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2009
		'
		Me.DataColumn2009.ColumnName = "DefencePB"
		Me.DataColumn2009.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2010
		'
		Me.DataColumn2010.ColumnName = "MarkingPB"
		Me.DataColumn2010.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2011
		'
		Me.DataColumn2011.ColumnName = "FKL"
		Me.DataColumn2011.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2012
		'
		Me.DataColumn2012.ColumnName = "FKS"
		Me.DataColumn2012.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2013
		'
		Me.DataColumn2013.ColumnName = "FK2"
		Me.DataColumn2013.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2014
		'
		Me.DataColumn2014.ColumnName = "CKL"
		Me.DataColumn2014.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2015
		'
		Me.DataColumn2015.ColumnName = "CKR"
		Me.DataColumn2015.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2016
		'
		Me.DataColumn2016.ColumnName = "Pen"
		Me.DataColumn2016.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2017
		'
		Me.DataColumn2017.ColumnName = "Cap"
		Me.DataColumn2017.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2018
		'
		Me.DataColumn2018.ColumnName = "GamePlanB"
		Me.DataColumn2018.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2019
		'
		Me.DataColumn2019.ColumnName = "GamePlanA"
		Me.DataColumn2019.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2020
		'
		Me.DataColumn2020.ColumnName = "GamePlanX"
		Me.DataColumn2020.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2021
		'
		Me.DataColumn2021.ColumnName = "GamePlanY"
		Me.DataColumn2021.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2022
		'
		Me.DataColumn2022.ColumnName = "JoueurMontantAttaque"
		Me.DataColumn2022.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2023
		'
		Me.DataColumn2023.ColumnName = "ModifierPlanJeu"
		Me.DataColumn2023.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2024
		'
		Me.DataColumn2024.ColumnName = "ChgtAD"
		Me.DataColumn2024.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2025
		'
		Me.DataColumn2025.ColumnName = "LigneArriereN"
		Me.DataColumn2025.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2026
		'
		Me.DataColumn2026.ColumnName = "HorsJeuN"
		Me.DataColumn2026.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2027
		'
		Me.DataColumn2027.ColumnName = "LigneArriereA"
		Me.DataColumn2027.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2028
		'
		Me.DataColumn2028.ColumnName = "HorsJeuA"
		Me.DataColumn2028.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2029
		'
		Me.DataColumn2029.ColumnName = "LigneArriereB"
		Me.DataColumn2029.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2030
		'
		Me.DataColumn2030.ColumnName = "HorsJeuB"
		Me.DataColumn2030.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2031
		'
		Me.DataColumn2031.ColumnName = "OverlapCB"
		Me.DataColumn2031.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2032
		'
		Me.DataColumn2032.ColumnName = "JoueurMontantAttaque2"
		Me.DataColumn2032.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2033
		'
		Me.DataColumn2033.ColumnName = "JoueurMontantAttaque3"
		Me.DataColumn2033.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2034
		'
		Me.DataColumn2034.ColumnName = "GK"
		'
		'DataColumn2035
		'
		Me.DataColumn2035.ColumnName = "SWP"
		'
		'DataColumn2036
		'
		Me.DataColumn2036.ColumnName = "CB"
		'
		'DataColumn2037
		'
		Me.DataColumn2037.ColumnName = "SB"
		'
		'DataColumn2038
		'
		Me.DataColumn2038.ColumnName = "DMF"
		'
		'DataColumn2039
		'
		Me.DataColumn2039.ColumnName = "WB"
		'
		'DataColumn2040
		'
		Me.DataColumn2040.ColumnName = "CMF"
		'
		'DataColumn2041
		'
		Me.DataColumn2041.ColumnName = "SMF"
		'
		'DataColumn2042
		'
		Me.DataColumn2042.ColumnName = "AMF"
		'
		'DataColumn2043
		'
		Me.DataColumn2043.ColumnName = "WF"
		'
		'DataColumn2044
		'
		Me.DataColumn2044.ColumnName = "SS"
		'
		'DataColumn2045
		'
		Me.DataColumn2045.ColumnName = "CF"
		'
		'DataColumn2046
		'
		Me.DataColumn2046.ColumnName = "PlayerOrder"
		Me.DataColumn2046.DataType = System.Type.GetType("System.Int16")
		'
		'DataTable10
		'
		Me.DataTable10.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2047, Me.DataColumn2048, Me.DataColumn2049, Me.DataColumn2050})
		Me.DataTable10.TableName = "TableFormationListPlayer"
		'
		'DataColumn2047
		'
		Me.DataColumn2047.ColumnName = "IDJoueur"
		'
		'DataColumn2048
		'
		Me.DataColumn2048.ColumnName = "Index"
		'
		'DataColumn2049
		'
		Me.DataColumn2049.ColumnName = "IDLigne"
		Me.DataColumn2049.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2050
		'
		Me.DataColumn2050.ColumnName = "N°"
		'
		'DataTable12
		'
		Me.DataTable12.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2051, Me.DataColumn2052, Me.DataColumn2053})
		Me.DataTable12.Constraints.AddRange(New System.Data.Constraint() {New System.Data.UniqueConstraint("Constraint1", New String() {"ID"}, True)})
		Me.DataTable12.PrimaryKey = New System.Data.DataColumn() {Me.DataColumn2051}
		Me.DataTable12.TableName = "TableNationalite"
		'
		'DataColumn2051
		'
		Me.DataColumn2051.AllowDBNull = False
		Me.DataColumn2051.ColumnName = "ID"
		Me.DataColumn2051.DataType = System.Type.GetType("System.UInt16")
		'
		'DataColumn2052
		'
		Me.DataColumn2052.ColumnName = "Nationalite"
		'
		'DataColumn2053
		'
		Me.DataColumn2053.ColumnName = "ID2"
		Me.DataColumn2053.DataType = System.Type.GetType("System.UInt16")
		'
		'DataTable13
		'
		Me.DataTable13.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2054, Me.DataColumn2055, Me.DataColumn2056, Me.DataColumn2057, Me.DataColumn2058})
		Me.DataTable13.TableName = "TableChants"
		'
		'DataColumn2054
		'
		Me.DataColumn2054.ColumnName = "ID"
		'
		'DataColumn2055
		'
		Me.DataColumn2055.ColumnName = "Slot"
		'
		'DataColumn2056
		'
		Me.DataColumn2056.ColumnName = "DefaultTeam"
		'
		'DataColumn2057
		'
		Me.DataColumn2057.ColumnName = "Pattern_Slot"
		'
		'DataColumn2058
		'
		Me.DataColumn2058.ColumnName = "Pattern_Teams"
		'
		'DataTable14
		'
		Me.DataTable14.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2059, Me.DataColumn2060})
		Me.DataTable14.TableName = "TableLogos"
		'
		'DataColumn2059
		'
		Me.DataColumn2059.ColumnName = "ID"
		Me.DataColumn2059.DataType = System.Type.GetType("System.Int32")
		'
		'DataColumn2060
		'
		Me.DataColumn2060.ColumnName = "Slot"
		Me.DataColumn2060.DataType = System.Type.GetType("System.Int16")
		'
		'DataTable16
		'
		Me.DataTable16.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2061, Me.DataColumn2062, Me.DataColumn2063, Me.DataColumn2064, Me.DataColumn2065})
		Me.DataTable16.TableName = "TableIDPlayers"
		'
		'DataColumn2061
		'
		Me.DataColumn2061.ColumnName = "ID"
		Me.DataColumn2061.DataType = System.Type.GetType("System.Int32")
		'
		'DataColumn2062
		'
		Me.DataColumn2062.ColumnName = "Name"
		'
		'DataColumn2063
		'
		Me.DataColumn2063.ColumnName = "Index"
		Me.DataColumn2063.DataType = System.Type.GetType("System.Int32")
		'
		'DataColumn2064
		'
		Me.DataColumn2064.ColumnName = "Real_Name"
		'
		'DataColumn2065
		'
		Me.DataColumn2065.ColumnName = "Team"
		'
		'DataTable30
		'
		Me.DataTable30.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2066, Me.DataColumn2067})
		Me.DataTable30.TableName = "TableIDTeams"
		'
		'DataColumn2066
		'
		Me.DataColumn2066.ColumnName = "ID"
		Me.DataColumn2066.DataType = System.Type.GetType("System.Int32")
		'
		'DataColumn2067
		'
		Me.DataColumn2067.ColumnName = "Name"
		'
		'DataTable31
		'
		Me.DataTable31.TableName = "TableXls"
		'
		'DataTable32
		'
		Me.DataTable32.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2068, Me.DataColumn2069, Me.DataColumn2070, Me.DataColumn2071, Me.DataColumn2072, Me.DataColumn2073, Me.DataColumn2074, Me.DataColumn2075, Me.DataColumn2076})
		Me.DataTable32.TableName = "TableCallnames"
		'
		'DataColumn2068
		'
		Me.DataColumn2068.ColumnName = "Value"
		Me.DataColumn2068.DataType = System.Type.GetType("System.UInt32")
		'
		'DataColumn2069
		'
		Me.DataColumn2069.ColumnName = "Callname"
		'
		'DataColumn2070
		'
		Me.DataColumn2070.ColumnName = "Slot1"
		Me.DataColumn2070.DataType = System.Type.GetType("System.UInt32")
		'
		'DataColumn2071
		'
		Me.DataColumn2071.ColumnName = "Slot2"
		Me.DataColumn2071.DataType = System.Type.GetType("System.UInt32")
		'
		'DataColumn2072
		'
		Me.DataColumn2072.ColumnName = "Slot3"
		Me.DataColumn2072.DataType = System.Type.GetType("System.UInt32")
		'
		'DataColumn2073
		'
		Me.DataColumn2073.ColumnName = "Slot4"
		Me.DataColumn2073.DataType = System.Type.GetType("System.UInt32")
		'
		'DataColumn2074
		'
		Me.DataColumn2074.ColumnName = "Slot5"
		Me.DataColumn2074.DataType = System.Type.GetType("System.UInt32")
		'
		'DataColumn2075
		'
		Me.DataColumn2075.ColumnName = "Slot6"
		Me.DataColumn2075.DataType = System.Type.GetType("System.UInt32")
		'
		'DataColumn2076
		'
		Me.DataColumn2076.ColumnName = "ID"
		Me.DataColumn2076.DataType = System.Type.GetType("System.UInt32")
		'
		'DataTable33
		'
		Me.DataTable33.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2077, Me.DataColumn2078, Me.DataColumn2079, Me.DataColumn2080, Me.DataColumn2081, Me.DataColumn2082, Me.DataColumn2083, Me.DataColumn2084, Me.DataColumn2085, Me.DataColumn2086, Me.DataColumn2087, Me.DataColumn2088, Me.DataColumn2089, Me.DataColumn2090, Me.DataColumn2091, Me.DataColumn2092, Me.DataColumn2093, Me.DataColumn2094, Me.DataColumn2095, Me.DataColumn2096, Me.DataColumn2097, Me.DataColumn2098})
		Me.DataTable33.TableName = "tableFMtoPES"
		'
		'DataColumn2077
		'
		Me.DataColumn2077.ColumnName = "Column1"
		'
		'DataColumn2078
		'
		Me.DataColumn2078.ColumnName = "Column2"
		'
		'DataColumn2079
		'
		Me.DataColumn2079.ColumnName = "Column3"
		'
		'DataColumn2080
		'
		Me.DataColumn2080.ColumnName = "Column4"
		'
		'DataColumn2081
		'
		Me.DataColumn2081.ColumnName = "Column5"
		'
		'DataColumn2082
		'
		Me.DataColumn2082.ColumnName = "Column6"
		'
		'DataColumn2083
		'
		Me.DataColumn2083.ColumnName = "Column7"
		'
		'DataColumn2084
		'
		Me.DataColumn2084.ColumnName = "Column8"
		'
		'DataColumn2085
		'
		Me.DataColumn2085.ColumnName = "Column9"
		'
		'DataColumn2086
		'
		Me.DataColumn2086.ColumnName = "Column10"
		'
		'DataColumn2087
		'
		Me.DataColumn2087.ColumnName = "Column11"
		'
		'DataColumn2088
		'
		Me.DataColumn2088.ColumnName = "Column12"
		'
		'DataColumn2089
		'
		Me.DataColumn2089.ColumnName = "Column13"
		'
		'DataColumn2090
		'
		Me.DataColumn2090.ColumnName = "Column14"
		'
		'DataColumn2091
		'
		Me.DataColumn2091.ColumnName = "Column15"
		'
		'DataColumn2092
		'
		Me.DataColumn2092.ColumnName = "Column16"
		'
		'DataColumn2093
		'
		Me.DataColumn2093.ColumnName = "Column17"
		'
		'DataColumn2094
		'
		Me.DataColumn2094.ColumnName = "Column18"
		'
		'DataColumn2095
		'
		Me.DataColumn2095.ColumnName = "Column19"
		'
		'DataColumn2096
		'
		Me.DataColumn2096.ColumnName = "Column20"
		'
		'DataColumn2097
		'
		Me.DataColumn2097.ColumnName = "Column21"
		'
		'DataColumn2098
		'
		Me.DataColumn2098.ColumnName = "Column22"
		'
		'DataTable34
		'
		Me.DataTable34.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2099, Me.DataColumn2100, Me.DataColumn2101, Me.DataColumn2102, Me.DataColumn2103, Me.DataColumn2104, Me.DataColumn2105, Me.DataColumn2106, Me.DataColumn2107, Me.DataColumn2108, Me.DataColumn2109, Me.DataColumn2110, Me.DataColumn2111})
		Me.DataTable34.TableName = "TableBoots"
		'
		'DataColumn2099
		'
		Me.DataColumn2099.ColumnName = "ID"
		'
		'DataColumn2100
		'
		Me.DataColumn2100.ColumnName = "Nom"
		'
		'DataColumn2101
		'
		Me.DataColumn2101.ColumnName = "Shot_Power"
		Me.DataColumn2101.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2102
		'
		Me.DataColumn2102.ColumnName = "Shot_Accuracy"
		Me.DataColumn2102.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2103
		'
		Me.DataColumn2103.ColumnName = "Acceleration"
		Me.DataColumn2103.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2104
		'
		Me.DataColumn2104.ColumnName = "Top_Speed"
		Me.DataColumn2104.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2105
		'
		Me.DataColumn2105.ColumnName = "Swerve"
		Me.DataColumn2105.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2106
		'
		Me.DataColumn2106.ColumnName = "Material"
		'
		'DataColumn2107
		'
		Me.DataColumn2107.ColumnName = "Color"
		'
		'DataColumn2108
		'
		Me.DataColumn2108.ColumnName = "Order"
		Me.DataColumn2108.DataType = System.Type.GetType("System.UInt16")
		'
		'DataColumn2109
		'
		Me.DataColumn2109.ColumnName = "Index"
		Me.DataColumn2109.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2110
		'
		Me.DataColumn2110.ColumnName = "Brand"
		'
		'DataColumn2111
		'
		Me.DataColumn2111.ColumnName = "Location"
		Me.DataColumn2111.DataType = System.Type.GetType("System.UInt16")
		'
		'DataTable35
		'
		Me.DataTable35.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2112, Me.DataColumn2113, Me.DataColumn2114, Me.DataColumn2115, Me.DataColumn2116})
		Me.DataTable35.TableName = "TableBalls"
		'
		'DataColumn2112
		'
		Me.DataColumn2112.ColumnName = "ID"
		Me.DataColumn2112.DataType = System.Type.GetType("System.UInt16")
		'
		'DataColumn2113
		'
		Me.DataColumn2113.ColumnName = "Nom"
		'
		'DataColumn2114
		'
		Me.DataColumn2114.ColumnName = "ID2"
		Me.DataColumn2114.DataType = System.Type.GetType("System.UInt16")
		'
		'DataColumn2115
		'
		Me.DataColumn2115.ColumnName = "ID3"
		Me.DataColumn2115.DataType = System.Type.GetType("System.UInt16")
		'
		'DataColumn2116
		'
		Me.DataColumn2116.ColumnName = "Index"
		Me.DataColumn2116.DataType = System.Type.GetType("System.Int16")
		'
		'DataTable36
		'
		Me.DataTable36.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2117, Me.DataColumn2118, Me.DataColumn2119})
		Me.DataTable36.TableName = "TableKits"
		'
		'DataColumn2117
		'
		Me.DataColumn2117.ColumnName = "ID"
		Me.DataColumn2117.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2118
		'
		Me.DataColumn2118.ColumnName = "Slot"
		'
		'DataColumn2119
		'
		Me.DataColumn2119.ColumnName = "Team"
		'
		'DataTable37
		'
		Me.DataTable37.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2120, Me.DataColumn2121, Me.DataColumn2122, Me.DataColumn2123})
		Me.DataTable37.TableName = "TableLockedPlayers"
		'
		'DataColumn2120
		'
		Me.DataColumn2120.ColumnName = "Index"
		Me.DataColumn2120.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2121
		'
		Me.DataColumn2121.ColumnName = "Offset"
		Me.DataColumn2121.DataType = System.Type.GetType("System.UInt32")
		'
		'DataColumn2122
		'
		Me.DataColumn2122.ColumnName = "Lenght"
		Me.DataColumn2122.DataType = System.Type.GetType("System.UInt32")
		'
		'DataColumn2123
		'
		Me.DataColumn2123.ColumnName = "Offset?"
		'
		'DataTable38
		'
		Me.DataTable38.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2124, Me.DataColumn2125, Me.DataColumn2126, Me.DataColumn2127})
		Me.DataTable38.TableName = "TableLeagues"
		'
		'DataColumn2124
		'
		Me.DataColumn2124.ColumnName = "Index"
		Me.DataColumn2124.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2125
		'
		Me.DataColumn2125.ColumnName = "Offset"
		Me.DataColumn2125.DataType = System.Type.GetType("System.UInt32")
		'
		'DataColumn2126
		'
		Me.DataColumn2126.ColumnName = "Lenght"
		Me.DataColumn2126.DataType = System.Type.GetType("System.UInt32")
		'
		'DataColumn2127
		'
		Me.DataColumn2127.ColumnName = "Offset?"
		'
		'DataTable39
		'
		Me.DataTable39.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2128, Me.DataColumn2129, Me.DataColumn2130, Me.DataColumn2131, Me.DataColumn2132, Me.DataColumn2133, Me.DataColumn2134})
		Me.DataTable39.TableName = "Table_Teams_Manager"
		'
		'DataColumn2128
		'
		Me.DataColumn2128.ColumnName = "ID"
		Me.DataColumn2128.DataType = System.Type.GetType("System.UInt16")
		'
		'DataColumn2129
		'
		Me.DataColumn2129.ColumnName = "Team"
		'
		'DataColumn2130
		'
		Me.DataColumn2130.ColumnName = "Country"
		Me.DataColumn2130.DataType = System.Type.GetType("System.UInt32")
		'
		'DataColumn2131
		'
		Me.DataColumn2131.ColumnName = "Continent"
		Me.DataColumn2131.DataType = System.Type.GetType("System.UInt16")
		'
		'DataColumn2132
		'
		Me.DataColumn2132.ColumnName = "License"
		Me.DataColumn2132.DataType = System.Type.GetType("System.UInt16")
		'
		'DataColumn2133
		'
		Me.DataColumn2133.ColumnName = "Rank"
		Me.DataColumn2133.DataType = System.Type.GetType("System.UInt16")
		'
		'DataColumn2134
		'
		Me.DataColumn2134.ColumnName = "Index"
		Me.DataColumn2134.DataType = System.Type.GetType("System.UInt32")
		'
		'DataTable40
		'
		Me.DataTable40.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2135, Me.DataColumn2136, Me.DataColumn2137, Me.DataColumn2138, Me.DataColumn2139})
		Me.DataTable40.TableName = "Table_Logos_128"
		'
		'DataColumn2135
		'
		Me.DataColumn2135.ColumnName = "Index"
		Me.DataColumn2135.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2136
		'
		Me.DataColumn2136.ColumnName = "Offset"
		Me.DataColumn2136.DataType = System.Type.GetType("System.UInt32")
		'
		'DataColumn2137
		'
		Me.DataColumn2137.ColumnName = "Lenght"
		Me.DataColumn2137.DataType = System.Type.GetType("System.UInt32")
		'
		'DataColumn2138
		'
		Me.DataColumn2138.ColumnName = "Offset_Text"
		Me.DataColumn2138.DataType = System.Type.GetType("System.UInt32")
		'
		'DataColumn2139
		'
		Me.DataColumn2139.ColumnName = "Text"
		'
		'DataTable41
		'
		Me.DataTable41.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2140, Me.DataColumn2141, Me.DataColumn2142, Me.DataColumn2143})
		Me.DataTable41.TableName = "Table_Nationality_Manager"
		'
		'DataColumn2140
		'
		Me.DataColumn2140.ColumnName = "Index"
		Me.DataColumn2140.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2141
		'
		Me.DataColumn2141.ColumnName = "Offset"
		Me.DataColumn2141.DataType = System.Type.GetType("System.UInt32")
		'
		'DataColumn2142
		'
		Me.DataColumn2142.ColumnName = "Lenght"
		Me.DataColumn2142.DataType = System.Type.GetType("System.UInt32")
		'
		'DataColumn2143
		'
		Me.DataColumn2143.ColumnName = "Offset?"
		'
		'DataTable42
		'
		Me.DataTable42.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2144, Me.DataColumn2145, Me.DataColumn2146, Me.DataColumn2147, Me.DataColumn2148, Me.DataColumn2149, Me.DataColumn2150})
		Me.DataTable42.TableName = "Table_Teams_Location"
		'
		'DataColumn2144
		'
		Me.DataColumn2144.ColumnName = "ID_Team"
		Me.DataColumn2144.DataType = System.Type.GetType("System.UInt16")
		'
		'DataColumn2145
		'
		Me.DataColumn2145.ColumnName = "Map_Texture"
		Me.DataColumn2145.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2146
		'
		Me.DataColumn2146.ColumnName = "Position_X"
		Me.DataColumn2146.DataType = System.Type.GetType("System.UInt16")
		'
		'DataColumn2147
		'
		Me.DataColumn2147.ColumnName = "Position_Y"
		Me.DataColumn2147.DataType = System.Type.GetType("System.UInt16")
		'
		'DataColumn2148
		'
		Me.DataColumn2148.ColumnName = "Position_X_After"
		Me.DataColumn2148.DataType = System.Type.GetType("System.UInt16")
		'
		'DataColumn2149
		'
		Me.DataColumn2149.ColumnName = "Position_Y_After"
		Me.DataColumn2149.DataType = System.Type.GetType("System.UInt16")
		'
		'DataColumn2150
		'
		Me.DataColumn2150.ColumnName = "Index"
		Me.DataColumn2150.DataType = System.Type.GetType("System.Int16")
		'
		'DataTable43
		'
		Me.DataTable43.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2151, Me.DataColumn2152, Me.DataColumn2153})
		Me.DataTable43.TableName = "Table_Teams_DB_Datas"
		'
		'DataColumn2151
		'
		Me.DataColumn2151.ColumnName = "Block"
		Me.DataColumn2151.DataType = System.Type.GetType("System.Int16")
		'
		'DataColumn2152
		'
		Me.DataColumn2152.ColumnName = "Offset"
		Me.DataColumn2152.DataType = System.Type.GetType("System.UInt32")
		'
		'DataColumn2153
		'
		Me.DataColumn2153.ColumnName = "Lenght"
		Me.DataColumn2153.DataType = System.Type.GetType("System.UInt32")
		'
		'OpenFileDialog1
		'
		Me.OpenFileDialog1.FileName = "OpenFileDialog1"
		'
		'DataSet_OF2_2012
		'
		Me.DataSet_OF2_2012.DataSetName = "NewDataset"
		Me.DataSet_OF2_2012.Tables.AddRange(New System.Data.DataTable() {Me.TableFormationTmpImport_OF2_2012, Me.Table_Stadiums_2012_OF2, Me.Table_Leagues_2012_OF2, Me.Table_Players_2012_OF2, Me.Table_Teams_2012_OF2, Me.TableFormationTmpOF1_2012, Me.TableFormationTmp_OF2_2012, Me.TableFormationListPlayer_2012_OF2, Me.Table_Nationalites_2012_OF2, Me.Table_Chants_2012_OF2, Me.Table_Logos_2012_OF2, Me.Table_ID_Teams_2012_OF2, Me.Table_Callnames_2012_OF2, Me.Table_Kits_2012_OF2, Me.Table_Teams_Manager_2012_OF2, Me.Table_Teams_Location_2012_OF2, Me.Table_Teams_DB_Datas_2012_OF2, Me.Table_Leagues_Structure_2012_OF2, Me.Table_Formations_2012_OF2, Me.Table_Rosters_2012_OF2})

	End Sub
#End Region


End Class
