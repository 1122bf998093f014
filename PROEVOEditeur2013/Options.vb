<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Options
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Designer field list for the options form. components starts as Nothing and stays Nothing
    ''' until something assigns it, so any code that disposes it has to test for Nothing first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Each Friend WithEvents field lets Handles clauses in this class bind to the control stored
    ''' in it. Visual Basic wraps such a field in a property, so assigning a new instance moves
    ''' those handlers from the old control to the new one, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Nationalities_DB_DLC As System.Windows.Forms.PictureBox
    Friend WithEvents Button_Open_Nationalities_DB_DLC As System.Windows.Forms.Button
    ''' <summary>
    ''' Names mix the CheckBoxAutoLoad_ and CheckBox_AutoLoad_ prefixes. A Handles clause or code
    ''' reference must use the exact spelling declared, because a near match fails to compile rather
    ''' than binding to a sibling control.
    ''' </summary>
    Friend WithEvents CheckBoxAutoLoad_Extra_DLC_Locked_Players_DB As System.Windows.Forms.CheckBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Locked_Players_DB_DLC As System.Windows.Forms.PictureBox
    Friend WithEvents Button_Open_Locked_Players_DB_DLC As System.Windows.Forms.Button
    Friend WithEvents CheckBox_AutoLoad_Extra_DLC_Teams_Locations_DB As System.Windows.Forms.CheckBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Teams_Locations_DB_DLC As System.Windows.Forms.PictureBox
    Friend WithEvents Button_Open_Teams_Locations_DB_DLC As System.Windows.Forms.Button
    Friend WithEvents CheckBox_AutoLoad_Extra_DLC_Kits_DB As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Open_Kits_DB_DLC As System.Windows.Forms.Button
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Kits_DB_DLC As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox_AutoLoad_Extra_DLC_Balls_DB As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_AutoLoad_Extra_DLC_Players_DB As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_AutoLoad_Extra_DLC_Formations_DB As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_AutoLoad_Extra_DLC_Boots_DB As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The Locked_Players_Data_DLC checkbox, its picture box and its BtnLoad button are declared
    ''' apart from one another. Field declaration order has no effect on binding or behaviour, so
    ''' reordering these lines is harmless.
    ''' </summary>
    Friend WithEvents CheckBoxAutoLoad_Locked_Players_Data_DLC As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox_Locked_Players_Data_DLC As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Players_DB_DLC As System.Windows.Forms.PictureBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Boots_DB_DLC As System.Windows.Forms.PictureBox
    Friend WithEvents Button_Open_Boots_DB_DLC As System.Windows.Forms.Button
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Balls_DB_DLC As System.Windows.Forms.PictureBox
    Friend WithEvents Button_Open_Balls_DB_DLC As System.Windows.Forms.Button
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxAutoLoad_Nb_Players_Data_DLC As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The two Players_Data rows use a BtnLoad_ button, while the database rows use Button_Open_.
    ''' Code that finds buttons by name prefix has to allow for both forms.
    ''' </summary>
    Friend WithEvents BtnLoad_Nb_Players_Data_DLC As System.Windows.Forms.Button
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Nb_Players_Data_DLC As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Formations_DB_DLC As System.Windows.Forms.PictureBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents BtnLoad_Locked_Players_Data_DLC As System.Windows.Forms.Button
    Friend WithEvents PictureBox_Teams_Data_DB_DLC As System.Windows.Forms.PictureBox
    Friend WithEvents Button_Open_Players_DB_DLC As System.Windows.Forms.Button
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Button_Open_Formations_DB_DLC As System.Windows.Forms.Button
    Friend WithEvents CheckBox_AutoLoad_Extra_DLC_Leagues_DB As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Open_Teams_Data_DB_DLC As System.Windows.Forms.Button
    Friend WithEvents CheckBox_AutoLoad_Extra_DLC_Teams_Data_DB As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Open_Leagues_DB_DLC As System.Windows.Forms.Button
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Leagues_DB_DLC As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' ShapeContainer2 serves LineShape2 on a different parent than ShapeContainer1, following the
    ''' one-container-per-parent rule above.
    ''' </summary>
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    ''' <summary>
    ''' LineShape2 is not a Windows Forms control, so it only renders through the ShapeContainer
    ''' holding it. If ShapeContainer2 is removed from its parent while LineShape2 stays, the line
    ''' is no longer drawn.
    ''' </summary>
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    ''' <summary>
    ''' The CL_Kits controls come as two separate sets, one with the _DLC suffix and one without.
    ''' Each field holds its own control, so changing one set leaves the other as it was.
    ''' </summary>
    Friend WithEvents CheckBox_AutoLoad_CL_Kits_DB As System.Windows.Forms.CheckBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_CL_Kits_DB As System.Windows.Forms.PictureBox
    Friend WithEvents Button_Open_CL_Kits_DB As System.Windows.Forms.Button
    Friend WithEvents CheckBox_AutoLoad_Extra_DLC_CL_Kits_DB As System.Windows.Forms.CheckBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_CL_Kits_DB_DLC As System.Windows.Forms.PictureBox
    Friend WithEvents Button_Open_CL_Kits_DB_DLC As System.Windows.Forms.Button
    ''' <summary>
    ''' Among these fields, Chants has only the DLC auto-load checkbox, with no matching label,
    ''' picture box or open button. Code that treats every database as a full four-control row would
    ''' not find the missing ones.
    ''' </summary>
    Friend WithEvents CheckBox_AutoLoad_Extra_DLC_Chants_DB As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The Callnames rows carry POR and SPA in their names and use the picture box form
    ''' PictureBox_Callnames_POR_DLC, which has no _DB part. This differs from the database rows
    ''' above, so names cannot be built from a shared pattern.
    ''' </summary>
    Friend WithEvents Button_Open_Callnames_POR_DB_DLC As System.Windows.Forms.Button
    Friend WithEvents PictureBox_Callnames_POR_DLC As System.Windows.Forms.PictureBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_AutoLoad_Extra_DLC_Callnames_POR_DB As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Open_Callnames_SPA_DB_DLC As System.Windows.Forms.Button
    Friend WithEvents PictureBox_Callnames_SPA_DLC As System.Windows.Forms.PictureBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_AutoLoad_Extra_DLC_Callnames_SPA_DB As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' GroupBox21 is a standard GroupBox, while GroupControl10 is a DevExpress container. Setting
    ''' Enabled or Visible to False on either one also affects every control placed inside it.
    ''' </summary>
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' GroupControl10 and XtraTabPage_dt07 are DevExpress types. The project needs the XtraEditors
    ''' and XtraTab assemblies referenced to compile this form and to open it in the designer.
    ''' </summary>
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' ComboBox_Callnames holds a single choice among items. Its SelectedIndex is -1 and its
    ''' SelectedItem is Nothing while no item is chosen, so any code reading it must handle that
    ''' case.
    ''' </summary>
    Friend WithEvents ComboBox_Callnames As System.Windows.Forms.ComboBox
    Friend WithEvents XtraTabPage_dt07 As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' The Banners_Preview row has neither a _DB nor a _DLC suffix. Code that builds control names
    ''' from a base name plus _DB or _DB_DLC will not reach these four controls.
    ''' </summary>
    Friend WithEvents CheckBox_AutoLoad_Banners_Preview As System.Windows.Forms.CheckBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Banners_Preview As System.Windows.Forms.PictureBox
    Friend WithEvents Button_Open_Banners_Preview As System.Windows.Forms.Button
    ''' <summary>
    ''' PathLanguage is the only field here that is neither a control nor WithEvents. It starts as
    ''' Nothing, not an empty string, until assigned. In Visual Basic, Nothing = "" is True, but
    ''' calling a String method on Nothing throws, so code must handle the unassigned case before
    ''' using it.
    ''' </summary>
    Private PathLanguage As String
End Class
