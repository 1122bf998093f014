' Declares, as part of the Main_2013_Form partial class derived from FormExtended, one DataTable
' field and seventy-six DataColumn fields numbered consecutively from 1795 to 1870. All of them
' are Friend, so any code in the same assembly can reach them. They are also WithEvents, so
' handler methods of this class that name them in a Handles clause are hooked to whatever object
' the field currently holds. Each field starts as Nothing and must be assigned before its members
' are used, or a NullReferenceException follows. Because the class is partial, these fields are
' state shared with every other declaration of the same class.
Imports PESLib.Player

Partial Public Class Main_2013_Form
    Inherits FormExtended

#Region " Fields "

    ''' <summary>
    ''' Because of WithEvents, setting this field to a new DataTable detaches the Handles-declared
    ''' handlers from the old table and attaches them to the new one. Setting it to Nothing leaves
    ''' them attached to no table.
    ''' </summary>
    Friend WithEvents DataTable6 As DataTable
    ''' <summary>
    ''' A DataColumn can belong to only one DataTable's Columns collection at a time, and adding one
    ''' already owned by another table throws an ArgumentException. So each of these fields can
    ''' serve only a single table.
    ''' </summary>
    Friend WithEvents DataColumn1795 As DataColumn
    Friend WithEvents DataColumn1796 As DataColumn
    Friend WithEvents DataColumn1797 As DataColumn
    Friend WithEvents DataColumn1798 As DataColumn
    Friend WithEvents DataColumn1799 As DataColumn
    Friend WithEvents DataColumn1800 As DataColumn
    Friend WithEvents DataColumn1801 As DataColumn
    Friend WithEvents DataColumn1802 As DataColumn
    Friend WithEvents DataColumn1803 As DataColumn
    Friend WithEvents DataColumn1804 As DataColumn
    Friend WithEvents DataColumn1805 As DataColumn
    Friend WithEvents DataColumn1806 As DataColumn
    Friend WithEvents DataColumn1807 As DataColumn
    Friend WithEvents DataColumn1808 As DataColumn
    Friend WithEvents DataColumn1809 As DataColumn
    Friend WithEvents DataColumn1810 As DataColumn
    Friend WithEvents DataColumn1811 As DataColumn
    Friend WithEvents DataColumn1812 As DataColumn
    Friend WithEvents DataColumn1813 As DataColumn
    Friend WithEvents DataColumn1814 As DataColumn
    Friend WithEvents DataColumn1815 As DataColumn
    Friend WithEvents DataColumn1816 As DataColumn
    Friend WithEvents DataColumn1817 As DataColumn
    Friend WithEvents DataColumn1818 As DataColumn
    Friend WithEvents DataColumn1819 As DataColumn
    Friend WithEvents DataColumn1820 As DataColumn
    Friend WithEvents DataColumn1821 As DataColumn
    Friend WithEvents DataColumn1822 As DataColumn
    Friend WithEvents DataColumn1823 As DataColumn
    Friend WithEvents DataColumn1824 As DataColumn
    Friend WithEvents DataColumn1825 As DataColumn
    Friend WithEvents DataColumn1826 As DataColumn
    Friend WithEvents DataColumn1827 As DataColumn
    Friend WithEvents DataColumn1828 As DataColumn
    Friend WithEvents DataColumn1829 As DataColumn
    Friend WithEvents DataColumn1830 As DataColumn
    Friend WithEvents DataColumn1831 As DataColumn
    Friend WithEvents DataColumn1832 As DataColumn
    Friend WithEvents DataColumn1833 As DataColumn
    Friend WithEvents DataColumn1834 As DataColumn
    Friend WithEvents DataColumn1835 As DataColumn
    Friend WithEvents DataColumn1836 As DataColumn
    Friend WithEvents DataColumn1837 As DataColumn
    Friend WithEvents DataColumn1838 As DataColumn
    Friend WithEvents DataColumn1839 As DataColumn
    Friend WithEvents DataColumn1840 As DataColumn
    Friend WithEvents DataColumn1841 As DataColumn
    Friend WithEvents DataColumn1842 As DataColumn
    Friend WithEvents DataColumn1843 As DataColumn
    Friend WithEvents DataColumn1844 As DataColumn
    Friend WithEvents DataColumn1845 As DataColumn
    Friend WithEvents DataColumn1846 As DataColumn
    Friend WithEvents DataColumn1847 As DataColumn
    Friend WithEvents DataColumn1848 As DataColumn
    Friend WithEvents DataColumn1849 As DataColumn
    Friend WithEvents DataColumn1850 As DataColumn
    Friend WithEvents DataColumn1851 As DataColumn
    Friend WithEvents DataColumn1852 As DataColumn
    Friend WithEvents DataColumn1853 As DataColumn
    Friend WithEvents DataColumn1854 As DataColumn
    Friend WithEvents DataColumn1855 As DataColumn
    Friend WithEvents DataColumn1856 As DataColumn
    Friend WithEvents DataColumn1857 As DataColumn
    Friend WithEvents DataColumn1858 As DataColumn
    Friend WithEvents DataColumn1859 As DataColumn
    Friend WithEvents DataColumn1860 As DataColumn
    Friend WithEvents DataColumn1861 As DataColumn
    Friend WithEvents DataColumn1862 As DataColumn
    Friend WithEvents DataColumn1863 As DataColumn
    Friend WithEvents DataColumn1864 As DataColumn
    Friend WithEvents DataColumn1865 As DataColumn
    Friend WithEvents DataColumn1866 As DataColumn
    Friend WithEvents DataColumn1867 As DataColumn
    Friend WithEvents DataColumn1868 As DataColumn
    Friend WithEvents DataColumn1869 As DataColumn
    ''' <summary>
    ''' This ends the run, which is contiguous from 1795 to 1870 with no gaps, making 1870 − 1795 +
    ''' 1 = 76 columns.
    ''' </summary>
    Friend WithEvents DataColumn1870 As DataColumn

#End Region ' Fields

End Class
