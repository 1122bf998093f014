Imports System.Data.SqlClient
Imports Be.Windows.Forms
Imports ComponentFactory.Krypton.Toolkit
Imports DevExpress.XtraEditors
Imports ListViewEx
Imports PES2008Lib
Imports PES2009Lib
Imports PES2010Lib
Imports PES2011Lib
Imports PES2012Lib
Imports System.Windows.forms
Imports StickyWindow
Imports XPExplorerBar
Imports System.Data.OleDb
Imports PES2013Lib
Imports FreeImageAPI
Imports checksum
Imports Microsoft.VisualBasic.PowerPacks
Imports PES2013Lib.Data_MatchHead
Imports PES2013Lib.Anim_MatchHead
Imports PES2013Lib.Team_MatchHead
Imports PES2013Lib.ImageBase_MatchHead
Imports PES2013Lib.Haut_Base
Imports System.Threading.Thread
Imports zlib
Imports Microsoft.Office.Interop
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class Teams_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the saved formation of the team at row SI4 of Table_Teams_2013 into
    ''' TableFormationTmp_2013. The temporary table must already hold at least 32 rows, because rows
    ''' 0 to 31 are written by index. A shorter table raises an exception partway through, leaving
    ''' some cells updated and others not. Each row stands for one squad slot, so row n takes the
    ''' values for slot n + 1.
    ''' </summary>
    Private Sub Lire_FormationTmp_Data_OF(ByVal SI4 As Integer)
        ' SI4 is a row index, not a team ID. The team ID is read from that row's "ID" column and
        ' is what the formation lookup uses.
        Dim ID_Team As Integer = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(SI4).Item("ID")
        ' An empty string from Find_Index_Formation means no formation is stored for this team. In
        ' that case nothing is written, so the temporary table keeps whatever it held before,
        ' which may be another team's values.
        If Find_Index_Formation(ID_Team) <> "" Then
            ' The lookup runs a second time here to get the index. CInt throws if the returned
            ' text is not a whole number, and the result must be a valid index into
            ' formation_OF2013.
            Dim Formation_Index As Integer = CInt(Find_Index_Formation(ID_Team))
            ' formationData is set before any of the values below are read from form13_OF, so this
            ' assignment has to stay first.
            form13_OF.formationData = formation_OF2013(Formation_Index)

            ' RelinkID and ActivCL are single values for the whole formation and are kept only on
            ' row 0. The other rows' cells in these columns are not touched here.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(0).Item("RelinkID") = form13_OF.IDTeam
            ' IDActiv is stored under a column with a different name, ActivCL, while IDTeam above
            ' goes to RelinkID. Both values come from the record that formationData now points at,
            ' so they describe the entry at Formation_Index. ID_Team itself is used only for the
            ' lookup and is never written into the table.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(0).Item("ActivCL") = form13_OF.IDActiv
            ' The first tactic's seven values, which Global Editing's team style edit changes.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(0).Item("PlayerSupport") = form13_OF.Player_Support_PT1
            ' Each of the seven tactic values goes into a column without the _PT1 suffix, although
            ' the coordinate and role columns further down keep their suffix. Code that reads
            ' these columns back gets the setup 1 tactic only, because this method copies no
            ' tactic value from setups 2 to 4.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(0).Item("SupportRange") = form13_OF.Support_Range_PT1
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(0).Item("PositionSwitch") = form13_OF.Position_Switch_PT1
            ' The DataRow indexer throws an ArgumentException when a column name does not exist,
            ' and nothing in this method catches it. Renaming one of these columns therefore stops
            ' the copy at that line, after every earlier cell has already been overwritten.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(0).Item("AttackingStyle") = form13_OF.Attacking_Style_PT1
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(0).Item("Pressing") = form13_OF.Pressing_PT1
            ' Like the other tactic values, DefensiveLine is written to row 0 only. Rows 1 to 31
            ' of this column keep whatever they held before, so a reader must take the team value
            ' from row 0 and not from any other row.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(0).Item("DefensiveLine") = form13_OF.Defensive_Line_PT1
            ' Compactness is the seventh and last value kept only in row 0. The next block is the
            ' first to write beyond row 0.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(0).Item("Compactness") = form13_OF.Compactness_PT1
            ' Squad order fills all 32 rows: Po1 goes to row 0 and Po32 to row 31.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(0).Item("PlayerOrder") = form13_OF.Po1

            ' The mapping is that row n takes Po(n+1): Po2 goes into row 1, Po11 into row 10 and
            ' Po32 into row 31. AfficherPositionJoueur_PT4 reads coordinates from rows 1 to 10 by
            ' index, so each slot's order value and its coordinates stay paired only while the
            ' table's rows keep this slot order.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(1).Item("PlayerOrder") = form13_OF.Po2
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(2).Item("PlayerOrder") = form13_OF.Po3
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(3).Item("PlayerOrder") = form13_OF.Po4
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(4).Item("PlayerOrder") = form13_OF.Po5
            ' Po6 lands in row 5, the same row whose setup 4 coordinates later place
            ' LabelControl_P6 in AfficherPositionJoueur_PT4.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(5).Item("PlayerOrder") = form13_OF.Po6
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(6).Item("PlayerOrder") = form13_OF.Po7
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(7).Item("PlayerOrder") = form13_OF.Po8
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(8).Item("PlayerOrder") = form13_OF.Po9
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(9).Item("PlayerOrder") = form13_OF.Po10
            ' Po11 in row 10 closes the eleven rows that also get roles in all four setups below.
            ' From row 11 onward, PlayerOrder is the only column this method writes, so the other
            ' columns in those rows are not refreshed when a different team is loaded.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(10).Item("PlayerOrder") = form13_OF.Po11
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(11).Item("PlayerOrder") = form13_OF.Po12
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(12).Item("PlayerOrder") = form13_OF.Po13
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(13).Item("PlayerOrder") = form13_OF.Po14
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(14).Item("PlayerOrder") = form13_OF.Po15
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(15).Item("PlayerOrder") = form13_OF.Po16
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(16).Item("PlayerOrder") = form13_OF.Po17
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(17).Item("PlayerOrder") = form13_OF.Po18
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(18).Item("PlayerOrder") = form13_OF.Po19
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(19).Item("PlayerOrder") = form13_OF.Po20
            ' The copy is unrolled with one line per slot, so the slot count of 32 exists only in
            ' these lines. A different squad size means adding or removing lines here and making
            ' sure the temporary table has that many rows.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(20).Item("PlayerOrder") = form13_OF.Po21
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(21).Item("PlayerOrder") = form13_OF.Po22
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(22).Item("PlayerOrder") = form13_OF.Po23
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(23).Item("PlayerOrder") = form13_OF.Po24
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(24).Item("PlayerOrder") = form13_OF.Po25
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(25).Item("PlayerOrder") = form13_OF.Po26
            ' From Po12 on, every value here fills a row that gets no role and no coordinates,
            ' such as Po27 in row 26.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(26).Item("PlayerOrder") = form13_OF.Po27
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(27).Item("PlayerOrder") = form13_OF.Po28
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(28).Item("PlayerOrder") = form13_OF.Po29
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(29).Item("PlayerOrder") = form13_OF.Po30
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(30).Item("PlayerOrder") = form13_OF.Po31
            ' Row 31 is the highest index written, so 32 rows are enough. On a table of exactly 31
            ' rows this is the first line to fail. At that point rows 0 to 30 already hold the new
            ' PlayerOrder values and none of the setup blocks below run. The exception reaches the
            ' caller because the method has no Try.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(31).Item("PlayerOrder") = form13_OF.Po32

            ' Setup 1 coordinates. The table's X column receives the record's Y value, and the
            ' table's Y column receives the record's X value. Any code writing the table back has
            ' to cross them the same way, or the positions come back mirrored. Only rows 1 to 10
            ' get coordinates. The goalkeeper in row 0 has none here, so its coordinate cells keep
            ' their earlier contents.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(1).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition2Y
            ' Worked example of the crossing: if PlayerPosition2Y holds 30 and PlayerPosition2X
            ' holds 12, row 1 ends up with PlayerPositionX_PT1 = 30 and PlayerPositionY_PT1 = 12.
            ' The row is the property's digit minus one, so PlayerPosition2Y lands in row 1 and
            ' PlayerPosition11Y in row 10.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(2).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition3Y
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(3).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition4Y
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(4).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition5Y
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(5).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition6Y
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(6).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition7Y
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(7).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition8Y
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(8).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition9Y
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(9).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition10Y
            ' PlayerPosition11Y is the last coordinate written for setup 1. Rows 11 to 31 never
            ' receive coordinates from this method.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(10).Item("PlayerPositionX_PT1") = form13_OF.PlayerPosition11Y
            ' Second half of the crossed copy: the record's X goes into the table's Y column for
            ' the same ten outfield rows.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(1).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition2X
            ' The ten Y assignments use the same row order as the ten X assignments above. Row 1
            ' therefore receives both of its setup 1 coordinates from the PlayerPosition2
            ' properties, and row 10 from the PlayerPosition11 properties.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(2).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition3X
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(3).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition4X
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(4).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition5X
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(5).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition6X
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(6).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition7X
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(7).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition8X
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(8).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition9X
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(9).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition10X
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(10).Item("PlayerPositionY_PT1") = form13_OF.PlayerPosition11X
            ' Roles cover all eleven starters in rows 0 to 10, with the goalkeeper's role in row 0
            ' and the eleventh player's in row 10. In this method, rows 11 to 31 take only a
            ' squad-order value.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(0).Item("PlayerPosition_PT1") = form13_OF.PlayerPositionGK
            ' The role block is the only one that includes the goalkeeper. PlayerPositionGK has no
            ' digit and goes to row 0, while PlayerPosition2 to PlayerPosition11 follow the
            ' digit-minus-one rule and sit in the same rows as the coordinates copied from the
            ' matching X and Y properties.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(1).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition2
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(2).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition3
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(3).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition4
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(4).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition5
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(5).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition6
            ' PlayerPosition7 goes to row 6, which matches the setup 1 coordinates copied above
            ' from PlayerPosition7Y and PlayerPosition7X.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(6).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition7
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(7).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition8
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(8).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition9
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(9).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition10
            ' PlayerPosition11 closes setup 1. The three blocks that follow repeat its 31
            ' assignments (ten X, ten Y and eleven roles) for setups 2, 3 and 4.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(10).Item("PlayerPosition_PT1") = form13_OF.PlayerPosition11

            ' Setup 2 follows the same layout as setup 1: the same X/Y crossing, coordinates for
            ' rows 1 to 10 only, and roles for rows 0 to 10. Properties ending in _PT2 feed
            ' columns ending in _PT2.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(1).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition2Y_PT2
            ' In setup 2 the suffix comes after the axis letter, as in PlayerPosition2Y_PT2, which
            ' makes the crossing easy to miss. This Y property still goes into the X column,
            ' exactly as in setup 1.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(2).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition3Y_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(3).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition4Y_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(4).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition5Y_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(5).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition6Y_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(6).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition7Y_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(7).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition8Y_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(8).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition9Y_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(9).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition10Y_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(10).Item("PlayerPositionX_PT2") = form13_OF.PlayerPosition11Y_PT2
            ' The setup 2 Y columns start here and are fed from the X properties. Each row keeps
            ' the pairing of setup 1, so row 1 gets both of its setup 2 coordinates from
            ' PlayerPosition2X_PT2 and PlayerPosition2Y_PT2.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(1).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition2X_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(2).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition3X_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(3).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition4X_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(4).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition5X_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(5).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition6X_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(6).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition7X_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(7).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition8X_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(8).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition9X_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(9).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition10X_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(10).Item("PlayerPositionY_PT2") = form13_OF.PlayerPosition11X_PT2
            ' Setup 2's goalkeeper role also goes to row 0. After all four setups, row 0 holds
            ' four role values alongside the formation-wide values written at the top.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(0).Item("PlayerPosition_PT2") = form13_OF.PlayerPositionGK_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(1).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition2_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(2).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition3_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(3).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition4_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(4).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition5_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(5).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition6_PT2
            ' Each role line reads one property and writes one cell, so the rows are independent:
            ' the value of PlayerPosition7_PT2 affects only row 6 of this column.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(6).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition7_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(7).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition8_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(8).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition9_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(9).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition10_PT2
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(10).Item("PlayerPosition_PT2") = form13_OF.PlayerPosition11_PT2

            ' Setup 3 uses the same layout as setups 1 and 2, with the _PT3 properties and
            ' columns.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(1).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition2Y_PT3
            ' Setup 3 writes to the same rows 1 to 10 as the earlier setups but only to its own
            ' _PT3 columns. The four setup blocks therefore never overwrite one another, and their
            ' order relative to each other does not change the result.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(2).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition3Y_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(3).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition4Y_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(4).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition5Y_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(5).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition6Y_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(6).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition7Y_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(7).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition8Y_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(8).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition9Y_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(9).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition10Y_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(10).Item("PlayerPositionX_PT3") = form13_OF.PlayerPosition11Y_PT3
            ' The same crossing applies here: the record's X for setup 3 lands in the table's Y
            ' column, from row 1 for PlayerPosition2X_PT3 through row 10 for
            ' PlayerPosition11X_PT3.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(1).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition2X_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(2).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition3X_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(3).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition4X_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(4).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition5X_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(5).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition6X_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(6).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition7X_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(7).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition8X_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(8).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition9X_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(9).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition10X_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(10).Item("PlayerPositionY_PT3") = form13_OF.PlayerPosition11X_PT3
            ' Roles for setup 3 again cover rows 0 to 10, with the goalkeeper in row 0. A table
            ' with fewer than 32 rows would already have failed in the PlayerOrder block, so these
            ' lines only run when rows 0 to 31 exist.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(0).Item("PlayerPosition_PT3") = form13_OF.PlayerPositionGK_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(1).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition2_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(2).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition3_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(3).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition4_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(4).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition5_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(5).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition6_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(6).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition7_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(7).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition8_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(8).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition9_PT3
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(9).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition10_PT3
            ' With this line setup 3 is complete. Together with setups 1 and 2, 93 of the 124
            ' setup cells are now written, and the setup 4 block below supplies the remaining 31.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(10).Item("PlayerPosition_PT3") = form13_OF.PlayerPosition11_PT3

            ' Setup 4 uses the same layout again, with _PT4. The four blocks share one row and
            ' column pattern, so a change to how one setup is copied has to be made in all four.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(1).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition2Y_PT4
            ' These are the cells AfficherPositionJoueur_PT4 reads as the table's X, mapping them
            ' with the factor 566/208. A record Y of 104 copied here puts the P2 marker at screen
            ' X 273 (283 minus 10), and a record Y of 0 puts it at -10.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(2).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition3Y_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(3).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition4Y_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(4).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition5Y_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(5).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition6Y_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(6).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition7Y_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(7).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition8Y_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(8).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition9Y_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(9).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition10Y_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(10).Item("PlayerPositionX_PT4") = form13_OF.PlayerPosition11Y_PT4
            ' AfficherPositionJoueur_PT4 flips this column with 365 - 365/48 * value - 10. A
            ' record X of 12 copied here gives 365 - 91.25 - 10 = 263.75, which rounds to 264. A
            ' record X of 48 gives -10, the top edge.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(1).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition2X_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(2).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition3X_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(3).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition4X_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(4).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition5X_PT4
            ' Example for row 5: PlayerPosition6X_PT4 lands in PlayerPositionY_PT4 of row 5.
            ' AfficherPositionJoueur_PT4 uses that cell to place LabelControl_P6 and, 22 pixels
            ' lower, its name label LabelP6.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(5).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition6X_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(6).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition7X_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(7).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition8X_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(8).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition9X_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(9).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition10X_PT4
            ' PlayerPosition11X_PT4 in row 10 is the last coordinate AfficherPositionJoueur_PT4
            ' reads, for LabelControl_P11. If this copy stopped before reaching this line, that
            ' routine reads the cell's earlier contents for P11.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(10).Item("PlayerPositionY_PT4") = form13_OF.PlayerPosition11X_PT4
            ' Row 0's setup 4 role is stored here, but AfficherPositionJoueur_PT4 reads only
            ' numbers, names and the rows 1 to 10 coordinates. This role therefore does not affect
            ' where the goalkeeper marker is drawn.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(0).Item("PlayerPosition_PT4") = form13_OF.PlayerPositionGK_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(1).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition2_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(2).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition3_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(3).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition4_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(4).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition5_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(5).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition6_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(6).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition7_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(7).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition8_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(8).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition9_PT4
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(9).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition10_PT4
            ' After this last assignment the method has written 165 cells: 14 in row 0 (RelinkID,
            ' ActivCL, seven tactic values, PlayerOrder and four roles), 13 in each of rows 1 to
            ' 10 (PlayerOrder plus X, Y and role for four setups), and one PlayerOrder cell in
            ' each of rows 11 to 31.
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows(10).Item("PlayerPosition_PT4") = form13_OF.PlayerPosition11_PT4
        End If
    End Sub

End Class
