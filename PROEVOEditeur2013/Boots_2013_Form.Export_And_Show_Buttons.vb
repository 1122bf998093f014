' Exports the boots table held in Main_Form.Table_Boots_2013 as a separator-delimited text file,
' then offers to open it. The other handlers keep each show/hide toolbar button's icon in step
' with its checked state, and one menu item opens the Expand_Boots dialog. The export reads
' Output_Directory, CsvSeparator, Version_DLC_OF and Version_Game_OF from the surrounding class or
' program.
Imports System.IO

Partial Public Class Boots_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the file in three steps: choose the path, write a commented header and the
    ''' column-name row, then write one line per table row with twelve fields.
    ''' </summary>
    Public Sub Export_Boots_As_Txt()

        Dim OutputTextFile As String
        Dim OutputTextDir As String

        ' An empty Output_Directory sends the file to the Docs folder under the application's
        ' startup path. Any other value places PES2013_Boots.txt directly inside that directory.
        If (Output_Directory = "") Then
            OutputTextDir = Application.StartupPath & "\Docs\"
            OutputTextFile = OutputTextDir & "PES2013_Boots.txt"
        Else
            OutputTextFile = Output_Directory & "\PES2013_Boots.txt"
        End If

        ' Passing False for append overwrites any earlier export at the same path instead of
        ' adding to it.
        Dim Export_List_Text As New StreamWriter(OutputTextFile, False, System.Text.Encoding.UTF8)
        ' Header lines start with "#". The only unprefixed text before the data is the column-name
        ' row below.
        Export_List_Text.WriteLine("# Boots List" & vbCrLf & " ")
        Export_List_Text.WriteLine("# " & My.Application.Info.Title.ToString)
        Export_List_Text.WriteLine("# " & My.Application.Info.Version.ToString)
        Export_List_Text.WriteLine("# " & Date.Now)
        Export_List_Text.WriteLine("# Game DLC : " & Version_DLC_OF)
        Export_List_Text.WriteLine("# Game Version : " & Version_Game_OF)
        Export_List_Text.WriteLine(" ")
        Export_List_Text.WriteLine("# *******************************************")
        ' The column order here must match the order of the Write calls in the loop, or headings
        ' and values will not line up. The "Name" heading is filled from the "Nom" column.
        Export_List_Text.WriteLine("ID" & CsvSeparator & "Name" & CsvSeparator & "Shot Power" & CsvSeparator & "Shot Accuracy" & CsvSeparator & "Acceleration" & CsvSeparator & "Top Speed" & CsvSeparator & "Swerve" & CsvSeparator & "Material" & CsvSeparator & "Color" & CsvSeparator & "Order" & CsvSeparator & "Brand" & CsvSeparator & "Location")
        Export_List_Text.WriteLine("# *******************************************")
        Export_List_Text.WriteLine(" ")

        ' With zero rows the loop body never runs, and the file holds only the header.
        For Count_Record = 0 To Main_Form.Table_Boots_2013.Rows.Count - 1
            ' Fields are written with Write and joined by CsvSeparator. Only the last field uses
            ' WriteLine, so each table row becomes exactly one line.
            Export_List_Text.Write(Main_Form.Table_Boots_2013.Rows(Count_Record).Item("ID"))
            Export_List_Text.Write(CsvSeparator)
            Export_List_Text.Write(Main_Form.Table_Boots_2013.Rows(Count_Record).Item("Nom"))
            Export_List_Text.Write(CsvSeparator)
            Export_List_Text.Write(Main_Form.Table_Boots_2013.Rows(Count_Record).Item("Shot_Power"))
            Export_List_Text.Write(CsvSeparator)
            Export_List_Text.Write(Main_Form.Table_Boots_2013.Rows(Count_Record).Item("Shot_Accuracy"))
            Export_List_Text.Write(CsvSeparator)
            Export_List_Text.Write(Main_Form.Table_Boots_2013.Rows(Count_Record).Item("Acceleration"))
            Export_List_Text.Write(CsvSeparator)
            Export_List_Text.Write(Main_Form.Table_Boots_2013.Rows(Count_Record).Item("Top_Speed"))
            Export_List_Text.Write(CsvSeparator)
            Export_List_Text.Write(Main_Form.Table_Boots_2013.Rows(Count_Record).Item("Swerve"))
            Export_List_Text.Write(CsvSeparator)
            Export_List_Text.Write(Main_Form.Table_Boots_2013.Rows(Count_Record).Item("Material"))
            Export_List_Text.Write(CsvSeparator)
            Export_List_Text.Write(Main_Form.Table_Boots_2013.Rows(Count_Record).Item("Color"))
            Export_List_Text.Write(CsvSeparator)
            Export_List_Text.Write(Main_Form.Table_Boots_2013.Rows(Count_Record).Item("Order"))
            Export_List_Text.Write(CsvSeparator)
            Export_List_Text.Write(Main_Form.Table_Boots_2013.Rows(Count_Record).Item("Brand"))
            Export_List_Text.Write(CsvSeparator)
            ' For example, a row holding twelve values produces eleven separators and then a line
            ' break after the Location value.
            Export_List_Text.WriteLine(Main_Form.Table_Boots_2013.Rows(Count_Record).Item("Location"))
        Next

        ' Closing flushes the buffered text to disk before the user is offered the file, so an
        ' opened file has complete content.
        Export_List_Text.Close()

        ' The dialog result is kept as an Integer and compared with DialogResult.Yes. Any other
        ' answer leaves the file unopened.
        Dim SB_Open_Export_Folder As Integer = MessageBox.Show("Boots File List has been saved here :" & vbCrLf & vbCrLf & OutputTextFile & vbCrLf & vbCrLf & "Do you want to open it now ?", "PEES Export", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
        If SB_Open_Export_Folder = DialogResult.Yes Then
            ' Giving a document path as FileName lets the shell open it in whatever program is
            ' associated with .txt files.
            Dim p As New Process
            p.StartInfo.FileName = OutputTextFile
            p.Start()
        End If

    End Sub

    ''' <summary>
    ''' ShowDialog opens Expand_Boots modally, so this form waits until that dialog closes.
    ''' </summary>
    Private Sub ExpandNumberOfBootsInDBToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExpandNumberOfBootsInDBToolStripMenuItem.Click

        Expand_Boots.ShowDialog()

    End Sub


    ''' <summary>
    ''' The icon tracks the checked state: No_Show_16 when the button is unchecked and Show when it
    ''' is checked.
    ''' </summary>
    Private Sub ToolStripButton_Show_Boots_Preview_CheckedChanged(sender As Object, e As System.EventArgs) Handles ToolStripButton_Show_Boots_Preview.CheckedChanged

        Select Case ToolStripButton_Show_Boots_Preview.Checked
            Case False
                ToolStripButton_Show_Boots_Preview.Image = My.Resources.No_Show_16
            Case True
                ToolStripButton_Show_Boots_Preview.Image = My.Resources.Show
        End Select


    End Sub

    ''' <summary>
    ''' This handler uses the same icon rule for the texture toggle.
    ''' </summary>
    Private Sub ToolStripButton_Show_Boots_Texture_CheckedChanged(sender As Object, e As System.EventArgs) Handles ToolStripButton_Show_Boots_Texture.CheckedChanged

        Select Case ToolStripButton_Show_Boots_Texture.Checked
            Case False
                ToolStripButton_Show_Boots_Texture.Image = My.Resources.No_Show_16
            Case True
                ToolStripButton_Show_Boots_Texture.Image = My.Resources.Show
        End Select

    End Sub

    ''' <summary>
    ''' This handler uses the same icon rule for the brand toggle.
    ''' </summary>
    Private Sub ToolStripButton_Show_Boots_Brand_CheckedChanged(sender As Object, e As System.EventArgs) Handles ToolStripButton_Show_Boots_Brand.CheckedChanged

        Select Case ToolStripButton_Show_Boots_Brand.Checked
            Case False
                ToolStripButton_Show_Boots_Brand.Image = My.Resources.No_Show_16
            Case True
                ToolStripButton_Show_Boots_Brand.Image = My.Resources.Show
        End Select

    End Sub

    ''' <summary>
    ''' This handler uses the same icon rule for the 3D preview toggle.
    ''' </summary>
    Private Sub ToolStripButton_Show_3D_Boots_Preview_CheckedChanged(sender As Object, e As System.EventArgs) Handles ToolStripButton_Show_3D_Boots_Preview.CheckedChanged

        Select Case ToolStripButton_Show_3D_Boots_Preview.Checked
            Case False
                ToolStripButton_Show_3D_Boots_Preview.Image = My.Resources.No_Show_16
            Case True
                ToolStripButton_Show_3D_Boots_Preview.Image = My.Resources.Show
        End Select

    End Sub

    Private Sub CopyPlayerToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CopyPlayerToolStripMenuItem.Click

    End Sub

    Private Sub PastePlayerToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PastePlayerToolStripMenuItem.Click

    End Sub

    Private Sub ErasePlayerToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ErasePlayerToolStripMenuItem.Click

    End Sub

    Private Sub ToolStripButton_Show_Boots_Preview_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton_Show_Boots_Preview.Click

    End Sub

    Private Sub ToolStripButton_Show_Boots_Texture_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton_Show_Boots_Texture.Click

    End Sub
End Class
