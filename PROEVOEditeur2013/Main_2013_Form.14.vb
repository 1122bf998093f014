' Declares, as fields of the main form, a set of ADO.NET objects: one DataSet, two DataTables and
' many DataColumn fields. Every field is declared WithEvents, so methods of the form can bind to
' their events with Handles clauses, and assigning a new object to a field moves those handlers
' onto it. No field gets a value here, so each starts as Nothing. With Option Strict Off, this
' part of the class also allows late binding and implicit narrowing conversions.
Option Strict Off
Option Explicit On
Imports PESLib
Imports System.Data.OleDb
Partial Public Class Main_2013_Form
    Inherits PESLib.Player.FormExtended

#Region "Import Nouvelles Formations_tmp 2012"
    ''' <summary>
    ''' Public, so code outside the form can read or replace the DataSet; because it is WithEvents,
    ''' replacing it detaches any Handles-bound handlers from the old instance and attaches them to
    ''' the new one.
    ''' </summary>
    Public WithEvents DataSet_OF2_2012 As DataSet
    ''' <summary>
    ''' Public like the DataSet; reading Rows or Columns while the field is still Nothing throws a
    ''' NullReferenceException.
    ''' </summary>
    Public WithEvents TableFormationTmpImport_OF2_2012 As DataTable
    ''' <summary>
    ''' Friend keeps each column field visible only within the declaring assembly. The numeric
    ''' suffixes jump between groups, for example from 1169 to 1724 and from 1732 to 2200, so they
    ''' give no count of the fields.
    ''' </summary>
    Friend WithEvents DataColumn1164 As DataColumn
    Friend WithEvents DataColumn1165 As DataColumn
    Friend WithEvents DataColumn1166 As DataColumn
    Friend WithEvents DataColumn1167 As DataColumn
    Friend WithEvents DataColumn1168 As DataColumn
    Friend WithEvents DataColumn1169 As DataColumn
    Friend WithEvents DataColumn1724 As DataColumn
    Friend WithEvents DataColumn1725 As DataColumn
    Friend WithEvents DataColumn1726 As DataColumn
    Friend WithEvents DataColumn1727 As DataColumn
    Friend WithEvents DataColumn1728 As DataColumn
    Friend WithEvents DataColumn1729 As DataColumn
    Friend WithEvents DataColumn1730 As DataColumn
    Friend WithEvents DataColumn1731 As DataColumn
    Friend WithEvents DataColumn1732 As DataColumn
    Friend WithEvents DataColumn2200 As DataColumn
    Friend WithEvents DataColumn2201 As DataColumn
    Friend WithEvents DataColumn2202 As DataColumn
    Friend WithEvents DataColumn2203 As DataColumn
    Friend WithEvents DataColumn2204 As DataColumn
    Friend WithEvents DataColumn2205 As DataColumn
    Friend WithEvents DataColumn2206 As DataColumn
    Friend WithEvents DataColumn2207 As DataColumn
    Friend WithEvents DataColumn2208 As DataColumn
    Friend WithEvents DataColumn2209 As DataColumn
    Friend WithEvents DataColumn2210 As DataColumn
    Friend WithEvents DataColumn2211 As DataColumn
    Friend WithEvents DataColumn2212 As DataColumn
    Friend WithEvents DataColumn2213 As DataColumn
    Friend WithEvents DataColumn2214 As DataColumn
    Friend WithEvents DataColumn2215 As DataColumn
    Friend WithEvents DataColumn2216 As DataColumn
    Friend WithEvents DataColumn2217 As DataColumn
    Friend WithEvents DataColumn2218 As DataColumn
    Friend WithEvents DataColumn2219 As DataColumn
    Friend WithEvents DataColumn2220 As DataColumn
    Friend WithEvents DataColumn2221 As DataColumn
    Friend WithEvents DataColumn2222 As DataColumn
    Friend WithEvents DataColumn2223 As DataColumn
    Friend WithEvents DataColumn2224 As DataColumn
    Friend WithEvents DataColumn2225 As DataColumn
    Friend WithEvents DataColumn2226 As DataColumn
    Friend WithEvents DataColumn2227 As DataColumn
    Friend WithEvents DataColumn2228 As DataColumn
    Friend WithEvents DataColumn2229 As DataColumn
    Friend WithEvents DataColumn2230 As DataColumn
    Friend WithEvents DataColumn2231 As DataColumn
    Friend WithEvents DataColumn2232 As DataColumn
    Friend WithEvents DataColumn2233 As DataColumn
    Friend WithEvents DataColumn2234 As DataColumn
    Friend WithEvents DataColumn2235 As DataColumn
    Friend WithEvents DataColumn2236 As DataColumn
    Friend WithEvents DataColumn2237 As DataColumn
    Friend WithEvents DataColumn2238 As DataColumn
    Friend WithEvents DataColumn2239 As DataColumn
    Friend WithEvents DataColumn2240 As DataColumn
    Friend WithEvents DataColumn2241 As DataColumn
    Friend WithEvents DataColumn2242 As DataColumn
    Friend WithEvents DataColumn2243 As DataColumn
    Friend WithEvents DataColumn2244 As DataColumn
    Friend WithEvents DataColumn2245 As DataColumn
    Friend WithEvents DataColumn2246 As DataColumn
    Friend WithEvents DataColumn2247 As DataColumn
    Friend WithEvents DataColumn2248 As DataColumn
    Friend WithEvents DataColumn2249 As DataColumn
    ''' <summary>
    ''' Second public table, declared among the column fields; its place in the list does not by
    ''' itself attach any of the surrounding columns to it.
    ''' </summary>
    Public WithEvents Table_Stadiums_2012_OF2 As DataTable
    ''' <summary>
    ''' Last group of column fields, running from 2250 to 2257; like the others, each is Nothing
    ''' until assigned.
    ''' </summary>
    Friend WithEvents DataColumn2250 As DataColumn
    Friend WithEvents DataColumn2251 As DataColumn
    Friend WithEvents DataColumn2252 As DataColumn
    Friend WithEvents DataColumn2253 As DataColumn
    Friend WithEvents DataColumn2254 As DataColumn
    Friend WithEvents DataColumn2255 As DataColumn
    Friend WithEvents DataColumn2256 As DataColumn
    Friend WithEvents DataColumn2257 As DataColumn
#End Region

End Class
