' Writes the team editor's temporary formation table back into one formation record of the 2013
' database. The edited player roles and coordinates are pushed through the form13_DB setters, and
' the resulting record is then copied into the shared Formations_Data_OF2013 buffer at its slot.
Imports PES2008Lib.Classes.Teams2008
Imports PES2013Lib.Classes.Teams2013

Partial Public Class Teams_2013_Form
    Inherits Form


    ''' <summary>
    ''' index selects both the record in formation_OF2013 and its slot in Formations_Data_OF2013, so
    ''' it must be a valid position in both.
    ''' </summary>
    Private Sub Save_FormationTmp_Data_DB(ByVal index As Integer)
        ' form13_DB is pointed at the chosen record first, so every setter below acts on that
        ' record.
        form13_DB.formationData = formation_OF2013(index)
        form13_DB.PlayerPosition2X = Main_Form.TableFormationTmp_2013.Rows(1)("PlayerPositionY_PT1")
        form13_DB.PlayerPosition3X = Main_Form.TableFormationTmp_2013.Rows(2)("PlayerPositionY_PT1")
        form13_DB.PlayerPosition4X = Main_Form.TableFormationTmp_2013.Rows(3)("PlayerPositionY_PT1")
        form13_DB.PlayerPosition5X = Main_Form.TableFormationTmp_2013.Rows(4)("PlayerPositionY_PT1")
        form13_DB.PlayerPosition6X = Main_Form.TableFormationTmp_2013.Rows(5)("PlayerPositionY_PT1")
        form13_DB.PlayerPosition7X = Main_Form.TableFormationTmp_2013.Rows(6)("PlayerPositionY_PT1")
        form13_DB.PlayerPosition8X = Main_Form.TableFormationTmp_2013.Rows(7)("PlayerPositionY_PT1")
        form13_DB.PlayerPosition9X = Main_Form.TableFormationTmp_2013.Rows(8)("PlayerPositionY_PT1")
        form13_DB.PlayerPosition10X = Main_Form.TableFormationTmp_2013.Rows(9)("PlayerPositionY_PT1")
        form13_DB.PlayerPosition11X = Main_Form.TableFormationTmp_2013.Rows(10)("PlayerPositionY_PT1")
        form13_DB.PlayerPosition2Y = Main_Form.TableFormationTmp_2013.Rows(1)("PlayerPositionX_PT1")
        form13_DB.PlayerPosition3Y = Main_Form.TableFormationTmp_2013.Rows(2)("PlayerPositionX_PT1")
        form13_DB.PlayerPosition4Y = Main_Form.TableFormationTmp_2013.Rows(3)("PlayerPositionX_PT1")
        form13_DB.PlayerPosition5Y = Main_Form.TableFormationTmp_2013.Rows(4)("PlayerPositionX_PT1")
        form13_DB.PlayerPosition6Y = Main_Form.TableFormationTmp_2013.Rows(5)("PlayerPositionX_PT1")
        form13_DB.PlayerPosition7Y = Main_Form.TableFormationTmp_2013.Rows(6)("PlayerPositionX_PT1")
        form13_DB.PlayerPosition8Y = Main_Form.TableFormationTmp_2013.Rows(7)("PlayerPositionX_PT1")
        form13_DB.PlayerPosition9Y = Main_Form.TableFormationTmp_2013.Rows(8)("PlayerPositionX_PT1")
        form13_DB.PlayerPosition10Y = Main_Form.TableFormationTmp_2013.Rows(9)("PlayerPositionX_PT1")
        form13_DB.PlayerPosition11Y = Main_Form.TableFormationTmp_2013.Rows(10)("PlayerPositionX_PT1")

        ' Only the role column is read for row 0 (goalkeeper). The table needs at least 11 rows,
        ' or Rows(10) throws.
        form13_DB.PlayerPositionGK = Main_Form.TableFormationTmp_2013.Rows(0)("PlayerPosition_PT1")
        form13_DB.PlayerPosition2 = Main_Form.TableFormationTmp_2013.Rows(1)("PlayerPosition_PT1")
        form13_DB.PlayerPosition3 = Main_Form.TableFormationTmp_2013.Rows(2)("PlayerPosition_PT1")
        form13_DB.PlayerPosition4 = Main_Form.TableFormationTmp_2013.Rows(3)("PlayerPosition_PT1")
        form13_DB.PlayerPosition5 = Main_Form.TableFormationTmp_2013.Rows(4)("PlayerPosition_PT1")
        form13_DB.PlayerPosition6 = Main_Form.TableFormationTmp_2013.Rows(5)("PlayerPosition_PT1")
        form13_DB.PlayerPosition7 = Main_Form.TableFormationTmp_2013.Rows(6)("PlayerPosition_PT1")
        form13_DB.PlayerPosition8 = Main_Form.TableFormationTmp_2013.Rows(7)("PlayerPosition_PT1")
        form13_DB.PlayerPosition9 = Main_Form.TableFormationTmp_2013.Rows(8)("PlayerPosition_PT1")
        form13_DB.PlayerPosition10 = Main_Form.TableFormationTmp_2013.Rows(9)("PlayerPosition_PT1")
        form13_DB.PlayerPosition11 = Main_Form.TableFormationTmp_2013.Rows(10)("PlayerPosition_PT1")

        ' Runs after all the setters, so the block copied is the record as they left it. The byte
        ' offset is the record length times index; for example, index 3 starts at three record
        ' lengths. Buffer.BlockCopy throws if that range runs past the buffer's end.
        Buffer.BlockCopy(formation_OF2013(index), 0, Formations_Data_OF2013, Data_DB_Formations_Lenght_2013 * index, Data_DB_Formations_Lenght_2013)

    End Sub

End Class
