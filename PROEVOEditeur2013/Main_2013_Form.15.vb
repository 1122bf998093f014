' Declares part of a partial form class, derived from PESLib.Player.FormExtended, that holds one
' public DataTable field and a long run of DataColumn fields, all declared WithEvents. The
' declarations create no objects and attach no column to the table, so every field stays Nothing
' until something assigns it. Because of WithEvents, any handler bound by a Handles clause on one
' of these names follows whatever object is currently stored in that field. The numbered names
' carry no ordering meaning of their own, and gaps in the numbering have no effect at runtime.
Partial Public Class Main_2013_Form
    Inherits PESLib.Player.FormExtended


  ''' <summary>
  ''' Being Public, this table can be read or replaced from outside the form. Assigning a new table
  ''' unhooks Handles-bound handlers from the old table and hooks them to the new one, and assigning
  ''' Nothing leaves them with no source. So any code that swaps the table must expect those
  ''' handlers to stop seeing the old table's events.
  ''' </summary>
  Public WithEvents Table_Players_2012_OF2 As System.Data.DataTable

  ''' <summary>
  ''' Friend scope limits these columns to code in the same assembly. WithEvents makes each one a
  ''' property whose setter rebinds Handles-declared handlers whenever it is reassigned. A column's
  ''' position in a DataTable comes from the order in which it is added to the table's Columns
  ''' collection, not from the order of these declarations.
  ''' </summary>
  Friend WithEvents DataColumn2258 As System.Data.DataColumn
  Friend WithEvents DataColumn2259 As System.Data.DataColumn
  Friend WithEvents DataColumn2260 As System.Data.DataColumn
  Friend WithEvents DataColumn2261 As System.Data.DataColumn
  Friend WithEvents DataColumn2262 As System.Data.DataColumn
  Friend WithEvents DataColumn2263 As System.Data.DataColumn
  Friend WithEvents DataColumn2264 As System.Data.DataColumn
  Friend WithEvents DataColumn2265 As System.Data.DataColumn
  Friend WithEvents DataColumn2266 As System.Data.DataColumn


  Friend WithEvents DataColumn2267 As System.Data.DataColumn


  Friend WithEvents DataColumn2268 As System.Data.DataColumn
  Friend WithEvents DataColumn2269 As System.Data.DataColumn
  Friend WithEvents DataColumn2270 As System.Data.DataColumn
  Friend WithEvents DataColumn2271 As System.Data.DataColumn
  Friend WithEvents DataColumn2272 As System.Data.DataColumn
  Friend WithEvents DataColumn2273 As System.Data.DataColumn
  Friend WithEvents DataColumn2274 As System.Data.DataColumn
  Friend WithEvents DataColumn2275 As System.Data.DataColumn
  Friend WithEvents DataColumn2276 As System.Data.DataColumn
  Friend WithEvents DataColumn2277 As System.Data.DataColumn


  Friend WithEvents DataColumn2278 As System.Data.DataColumn
  Friend WithEvents DataColumn2279 As System.Data.DataColumn
  Friend WithEvents DataColumn2280 As System.Data.DataColumn
  Friend WithEvents DataColumn2281 As System.Data.DataColumn
  Friend WithEvents DataColumn2282 As System.Data.DataColumn
  Friend WithEvents DataColumn2283 As System.Data.DataColumn
  Friend WithEvents DataColumn2284 As System.Data.DataColumn
  Friend WithEvents DataColumn2285 As System.Data.DataColumn
  Friend WithEvents DataColumn2286 As System.Data.DataColumn
  Friend WithEvents DataColumn2287 As System.Data.DataColumn
  Friend WithEvents DataColumn2288 As System.Data.DataColumn
  Friend WithEvents DataColumn2289 As System.Data.DataColumn
  Friend WithEvents DataColumn2290 As System.Data.DataColumn
  Friend WithEvents DataColumn2291 As System.Data.DataColumn
  Friend WithEvents DataColumn2292 As System.Data.DataColumn
  Friend WithEvents DataColumn2293 As System.Data.DataColumn
  Friend WithEvents DataColumn2297 As System.Data.DataColumn
  Friend WithEvents DataColumn2298 As System.Data.DataColumn
  Friend WithEvents DataColumn2299 As System.Data.DataColumn
  ''' <summary>
  ''' This name breaks the numeric run around it, but it is declared and treated exactly like its
  ''' neighbours. Renaming any of these fields requires updating every Handles clause and assignment
  ''' that refers to the name.
  ''' </summary>
  Friend WithEvents DataColumn2387 As System.Data.DataColumn


  Friend WithEvents DataColumn2427 As System.Data.DataColumn
  Friend WithEvents DataColumn2428 As System.Data.DataColumn
  Friend WithEvents DataColumn2429 As System.Data.DataColumn
  Friend WithEvents DataColumn2430 As System.Data.DataColumn
  Friend WithEvents DataColumn2431 As System.Data.DataColumn
  Friend WithEvents DataColumn2432 As System.Data.DataColumn
  Friend WithEvents DataColumn2433 As System.Data.DataColumn
  Friend WithEvents DataColumn2434 As System.Data.DataColumn
  Friend WithEvents DataColumn2435 As System.Data.DataColumn
  Friend WithEvents DataColumn2436 As System.Data.DataColumn
  Friend WithEvents DataColumn2437 As System.Data.DataColumn
  Friend WithEvents DataColumn2438 As System.Data.DataColumn
  Friend WithEvents DataColumn2439 As System.Data.DataColumn
  Friend WithEvents DataColumn2440 As System.Data.DataColumn
  Friend WithEvents DataColumn2441 As System.Data.DataColumn
  Friend WithEvents DataColumn2442 As System.Data.DataColumn
  Friend WithEvents DataColumn2443 As System.Data.DataColumn
  Friend WithEvents DataColumn2444 As System.Data.DataColumn
  Friend WithEvents DataColumn2445 As System.Data.DataColumn
  Friend WithEvents DataColumn2446 As System.Data.DataColumn
  Friend WithEvents DataColumn2447 As System.Data.DataColumn
  Friend WithEvents DataColumn2448 As System.Data.DataColumn
  Friend WithEvents DataColumn2449 As System.Data.DataColumn
  Friend WithEvents DataColumn2450 As System.Data.DataColumn
  Friend WithEvents DataColumn2451 As System.Data.DataColumn
  Friend WithEvents DataColumn2452 As System.Data.DataColumn
  Friend WithEvents DataColumn2453 As System.Data.DataColumn
  Friend WithEvents DataColumn2454 As System.Data.DataColumn
  Friend WithEvents DataColumn2455 As System.Data.DataColumn
  Friend WithEvents DataColumn2456 As System.Data.DataColumn
  Friend WithEvents DataColumn2457 As System.Data.DataColumn
  Friend WithEvents DataColumn2458 As System.Data.DataColumn
  Friend WithEvents DataColumn2459 As System.Data.DataColumn
  Friend WithEvents DataColumn2460 As System.Data.DataColumn
  Friend WithEvents DataColumn2461 As System.Data.DataColumn
  ''' <summary>
  ''' This is the last column field declared here. Adding a new column field follows the same
  ''' pattern: declare it Friend WithEvents so that it can take Handles clauses, then create it and
  ''' add it to a table before use.
  ''' </summary>
  Friend WithEvents DataColumn2462 As System.Data.DataColumn
End Class
