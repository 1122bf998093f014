' Declares part of the Main_2013_Form class: a run of DataColumn fields and one DataTable field,
' all Friend and WithEvents. None of them is assigned here, so each one holds Nothing until other
' code in the class sets it. The Inherits statement applies to the whole class, so any other part
' of the class that names a base class must name the same one.
Imports System.Data.OleDb
Imports PES2013Lib

Partial Public Class Main_2013_Form

    Inherits PESLib.Player.FormExtended

    ''' <summary>
    ''' Because these fields are WithEvents, any Handles clause in this class that names one of them
    ''' stays attached to whatever object the field currently holds. Assigning a new DataColumn
    ''' moves those handlers to the new object, and assigning Nothing detaches them. Friend lets
    ''' other code in the same assembly read and replace these fields.
    ''' </summary>
    Friend WithEvents DataColumn1871 As System.Data.DataColumn
    Friend WithEvents DataColumn1872 As System.Data.DataColumn
    Friend WithEvents DataColumn1873 As System.Data.DataColumn
    Friend WithEvents DataColumn1874 As System.Data.DataColumn
    Friend WithEvents DataColumn1875 As System.Data.DataColumn
    Friend WithEvents DataColumn1876 As System.Data.DataColumn
    Friend WithEvents DataColumn1877 As System.Data.DataColumn
    Friend WithEvents DataColumn1878 As System.Data.DataColumn
    Friend WithEvents DataColumn1879 As System.Data.DataColumn
    Friend WithEvents DataColumn1880 As System.Data.DataColumn
    Friend WithEvents DataColumn1881 As System.Data.DataColumn
    Friend WithEvents DataColumn1882 As System.Data.DataColumn
    Friend WithEvents DataColumn1883 As System.Data.DataColumn
    Friend WithEvents DataColumn1884 As System.Data.DataColumn
    Friend WithEvents DataColumn1885 As System.Data.DataColumn
    Friend WithEvents DataColumn1886 As System.Data.DataColumn
    Friend WithEvents DataColumn1887 As System.Data.DataColumn
    Friend WithEvents DataColumn1888 As System.Data.DataColumn
    Friend WithEvents DataColumn1889 As System.Data.DataColumn
    Friend WithEvents DataColumn1890 As System.Data.DataColumn
    Friend WithEvents DataColumn1891 As System.Data.DataColumn
    Friend WithEvents DataColumn1892 As System.Data.DataColumn
    Friend WithEvents DataColumn1893 As System.Data.DataColumn
    Friend WithEvents DataColumn1894 As System.Data.DataColumn
    Friend WithEvents DataColumn1895 As System.Data.DataColumn
    Friend WithEvents DataColumn1896 As System.Data.DataColumn
    Friend WithEvents DataColumn1897 As System.Data.DataColumn
    Friend WithEvents DataColumn1898 As System.Data.DataColumn
    Friend WithEvents DataColumn1899 As System.Data.DataColumn
    Friend WithEvents DataColumn1900 As System.Data.DataColumn
    Friend WithEvents DataColumn1901 As System.Data.DataColumn
    Friend WithEvents DataColumn1902 As System.Data.DataColumn
    Friend WithEvents DataColumn1903 As System.Data.DataColumn
    Friend WithEvents DataColumn1904 As System.Data.DataColumn
    Friend WithEvents DataColumn1905 As System.Data.DataColumn
    Friend WithEvents DataColumn1906 As System.Data.DataColumn
    Friend WithEvents DataColumn1907 As System.Data.DataColumn
    Friend WithEvents DataColumn1908 As System.Data.DataColumn
    Friend WithEvents DataColumn1909 As System.Data.DataColumn
    Friend WithEvents DataColumn1910 As System.Data.DataColumn
    Friend WithEvents DataColumn1911 As System.Data.DataColumn
    Friend WithEvents DataColumn1912 As System.Data.DataColumn
    Friend WithEvents DataColumn1913 As System.Data.DataColumn
    Friend WithEvents DataColumn1914 As System.Data.DataColumn
    Friend WithEvents DataColumn1915 As System.Data.DataColumn
    Friend WithEvents DataColumn1916 As System.Data.DataColumn
    Friend WithEvents DataColumn1917 As System.Data.DataColumn
    Friend WithEvents DataColumn1918 As System.Data.DataColumn
    Friend WithEvents DataColumn1919 As System.Data.DataColumn
    Friend WithEvents DataColumn1920 As System.Data.DataColumn
    Friend WithEvents DataColumn1921 As System.Data.DataColumn
    Friend WithEvents DataColumn1922 As System.Data.DataColumn
    Friend WithEvents DataColumn1923 As System.Data.DataColumn
    Friend WithEvents DataColumn1924 As System.Data.DataColumn
    Friend WithEvents DataColumn1925 As System.Data.DataColumn
    Friend WithEvents DataColumn1926 As System.Data.DataColumn
    ''' <summary>
    ''' DataTable7 sits among the column fields, but the order of the declarations does not decide
    ''' which table a column belongs to. A column joins a table only when it is added to that
    ''' table's Columns collection. A column can belong to only one table at a time.
    ''' </summary>
    Friend WithEvents DataTable7 As System.Data.DataTable
    Friend WithEvents DataColumn1927 As System.Data.DataColumn
    Friend WithEvents DataColumn1928 As System.Data.DataColumn
    Friend WithEvents DataColumn1929 As System.Data.DataColumn
    Friend WithEvents DataColumn1930 As System.Data.DataColumn
    Friend WithEvents DataColumn1931 As System.Data.DataColumn
    Friend WithEvents DataColumn1932 As System.Data.DataColumn
    Friend WithEvents DataColumn1933 As System.Data.DataColumn
    Friend WithEvents DataColumn1934 As System.Data.DataColumn
    Friend WithEvents DataColumn1935 As System.Data.DataColumn
    Friend WithEvents DataColumn1936 As System.Data.DataColumn
    Friend WithEvents DataColumn1937 As System.Data.DataColumn
    Friend WithEvents DataColumn1938 As System.Data.DataColumn
    Friend WithEvents DataColumn1939 As System.Data.DataColumn
    Friend WithEvents DataColumn1940 As System.Data.DataColumn
    Friend WithEvents DataColumn1941 As System.Data.DataColumn
    Friend WithEvents DataColumn1942 As System.Data.DataColumn
    Friend WithEvents DataColumn1943 As System.Data.DataColumn
    Friend WithEvents DataColumn1944 As System.Data.DataColumn
    Friend WithEvents DataColumn1945 As System.Data.DataColumn
    ''' <summary>
    ''' All parts of the partial class are merged into one type, so a new field added here needs a
    ''' name that no other part already declares. The numbered names follow one sequence, and
    ''' reusing a number would collide with an existing field.
    ''' </summary>
    Friend WithEvents DataColumn1946 As System.Data.DataColumn

End Class
