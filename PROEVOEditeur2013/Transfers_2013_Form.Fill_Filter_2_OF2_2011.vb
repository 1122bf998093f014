' Part of the transfers form that fills its second filter drop-down with a fixed list of team
' groupings: all teams, regions, national leagues and special team sets.
Partial Public Class Transfers_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the whole list on each call and sets no selection itself.
    ''' </summary>
    Private Sub Charger_ComboBox_Filter_2_OF2_2011()

        ' Clearing first keeps repeated calls from appending a second copy of the 23 entries.
        ComboBox_Filter_2.Items.Clear()

        ' Entries are added in this order, so their indexes run from 0 for All Teams to 22 for
        ' Extra Teams.
        ComboBox_Filter_2.Items.Add("All Teams")
        ComboBox_Filter_2.Items.Add("Europe")
        ComboBox_Filter_2.Items.Add("Africa")
        ComboBox_Filter_2.Items.Add("North America")
        ComboBox_Filter_2.Items.Add("South America")
        ComboBox_Filter_2.Items.Add("Asia / Oceania")
        ComboBox_Filter_2.Items.Add("Classic Teams")
        ComboBox_Filter_2.Items.Add("English Premier League")
        ComboBox_Filter_2.Items.Add("French Ligue 1")
        ComboBox_Filter_2.Items.Add("Italian Serie A")
        ComboBox_Filter_2.Items.Add("Dutch Eredivisie")
        ComboBox_Filter_2.Items.Add("Spanish Liga BBVA")
        ComboBox_Filter_2.Items.Add("Others Europe Clubs")
        ComboBox_Filter_2.Items.Add("Others Latin Clubs")
        ComboBox_Filter_2.Items.Add("PES League")
        ComboBox_Filter_2.Items.Add("D2 League")
        ComboBox_Filter_2.Items.Add("Master League")
        ComboBox_Filter_2.Items.Add("CL Teams")
        ComboBox_Filter_2.Items.Add("BAL Teams")
        ComboBox_Filter_2.Items.Add("Training Teams")
        ComboBox_Filter_2.Items.Add("Copa Libertadores")
        ComboBox_Filter_2.Items.Add("System Teams")
        ComboBox_Filter_2.Items.Add("Extra Teams")

    End Sub

End Class
