Partial Class Main_2013_Form
    Inherits PESLib.Player.FormExtended

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'Kitserver_Mode_ToolStripMenuItem
        '
        Me.Kitserver_Mode_ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionFileKitserverFilesToolStripMenuItem, Me.SaveFilesToolStripMenuItem, Me.ToolStripSeparator9, Me.BaseGameToolStripMenuItem1, Me.DLC100AndAfterToolStripMenuItem})
        Me.Kitserver_Mode_ToolStripMenuItem.Image = My.Resources.Resources.ks13_16
        Me.Kitserver_Mode_ToolStripMenuItem.Name = "Kitserver_Mode_ToolStripMenuItem"
        Me.Kitserver_Mode_ToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.Kitserver_Mode_ToolStripMenuItem.Text = "Kitserver Mode"
        '
        'OptionFileKitserverFilesToolStripMenuItem
        '
        Me.OptionFileKitserverFilesToolStripMenuItem.Image = My.Resources.Resources.open
        Me.OptionFileKitserverFilesToolStripMenuItem.Name = "OptionFileKitserverFilesToolStripMenuItem"
        Me.OptionFileKitserverFilesToolStripMenuItem.Size = New System.Drawing.Size(380, 22)
        Me.OptionFileKitserverFilesToolStripMenuItem.Text = "Open Option File + Kitserver Files (Preset Folders ans Files)"
        '
        'SaveFilesToolStripMenuItem
        '
        Me.SaveFilesToolStripMenuItem.Enabled = False
        Me.SaveFilesToolStripMenuItem.Image = My.Resources.Resources.Save_Files_16
        Me.SaveFilesToolStripMenuItem.Name = "SaveFilesToolStripMenuItem"
        Me.SaveFilesToolStripMenuItem.Size = New System.Drawing.Size(380, 22)
        Me.SaveFilesToolStripMenuItem.Text = "Save Files"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(377, 6)
        '
        'BaseGameToolStripMenuItem1
        '
        Me.BaseGameToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenSelectKitserverFolderToolStripMenuItem1, Me.OpenWithPresetKitserverFolderToolStripMenuItem1, Me.SaveFilesToolStripMenuItem1, Me.ToolStripSeparator11, Me.LoadCopaLibertadoresDataToolStripMenuItem, Me.SaveCopaLibertadoresDataToolStripMenuItem})
        Me.BaseGameToolStripMenuItem1.Enabled = False
        Me.BaseGameToolStripMenuItem1.Name = "BaseGameToolStripMenuItem1"
        Me.BaseGameToolStripMenuItem1.Size = New System.Drawing.Size(380, 22)
        Me.BaseGameToolStripMenuItem1.Text = "Base Game ..."
        '
        'OpenSelectKitserverFolderToolStripMenuItem1
        '
        Me.OpenSelectKitserverFolderToolStripMenuItem1.Image = My.Resources.Resources.Folder_Open_16
        Me.OpenSelectKitserverFolderToolStripMenuItem1.Name = "OpenSelectKitserverFolderToolStripMenuItem1"
        Me.OpenSelectKitserverFolderToolStripMenuItem1.Size = New System.Drawing.Size(248, 22)
        Me.OpenSelectKitserverFolderToolStripMenuItem1.Text = "Open - Select Kitserver Folder"
        '
        'OpenWithPresetKitserverFolderToolStripMenuItem1
        '
        Me.OpenWithPresetKitserverFolderToolStripMenuItem1.Image = My.Resources.Resources.Folder_Preset_16
        Me.OpenWithPresetKitserverFolderToolStripMenuItem1.Name = "OpenWithPresetKitserverFolderToolStripMenuItem1"
        Me.OpenWithPresetKitserverFolderToolStripMenuItem1.Size = New System.Drawing.Size(248, 22)
        Me.OpenWithPresetKitserverFolderToolStripMenuItem1.Text = "Open with Preset Kitserver Folder"
        '
        'SaveFilesToolStripMenuItem1
        '
        Me.SaveFilesToolStripMenuItem1.Enabled = False
        Me.SaveFilesToolStripMenuItem1.Image = My.Resources.Resources.Save_Files_16
        Me.SaveFilesToolStripMenuItem1.Name = "SaveFilesToolStripMenuItem1"
        Me.SaveFilesToolStripMenuItem1.Size = New System.Drawing.Size(248, 22)
        Me.SaveFilesToolStripMenuItem1.Text = "Save Files"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(245, 6)
        '
        'LoadCopaLibertadoresDataToolStripMenuItem
        '
        Me.LoadCopaLibertadoresDataToolStripMenuItem.Name = "LoadCopaLibertadoresDataToolStripMenuItem"
        Me.LoadCopaLibertadoresDataToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.LoadCopaLibertadoresDataToolStripMenuItem.Text = "Load Copa Libertadores Data"
        '
        'SaveCopaLibertadoresDataToolStripMenuItem
        '
        Me.SaveCopaLibertadoresDataToolStripMenuItem.Name = "SaveCopaLibertadoresDataToolStripMenuItem"
        Me.SaveCopaLibertadoresDataToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.SaveCopaLibertadoresDataToolStripMenuItem.Text = "Save Copa Libertadores Data"
        '
        'DLC100AndAfterToolStripMenuItem
        '
        Me.DLC100AndAfterToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenSelectKitserverFolderToolStripMenuItem2, Me.OpenWithPresetKitserverFolderToolStripMenuItem2, Me.SaveFilesToolStripMenuItem2, Me.ToolStripSeparator12, Me.LoadCopaLibertadoresDataToolStripMenuItem1, Me.SaveCopaLibertadoresDataToolStripMenuItem1})
        Me.DLC100AndAfterToolStripMenuItem.Enabled = False
        Me.DLC100AndAfterToolStripMenuItem.Name = "DLC100AndAfterToolStripMenuItem"
        Me.DLC100AndAfterToolStripMenuItem.Size = New System.Drawing.Size(380, 22)
        Me.DLC100AndAfterToolStripMenuItem.Text = "DLC 1.00 and after ..."
        '
        'OpenSelectKitserverFolderToolStripMenuItem2
        '
        Me.OpenSelectKitserverFolderToolStripMenuItem2.Image = My.Resources.Resources.Folder_Open_16
        Me.OpenSelectKitserverFolderToolStripMenuItem2.Name = "OpenSelectKitserverFolderToolStripMenuItem2"
        Me.OpenSelectKitserverFolderToolStripMenuItem2.Size = New System.Drawing.Size(248, 22)
        Me.OpenSelectKitserverFolderToolStripMenuItem2.Text = "Open - Select Kitserver Folder"
        '
        'OpenWithPresetKitserverFolderToolStripMenuItem2
        '
        Me.OpenWithPresetKitserverFolderToolStripMenuItem2.Image = My.Resources.Resources.Folder_Preset_16
        Me.OpenWithPresetKitserverFolderToolStripMenuItem2.Name = "OpenWithPresetKitserverFolderToolStripMenuItem2"
        Me.OpenWithPresetKitserverFolderToolStripMenuItem2.Size = New System.Drawing.Size(248, 22)
        Me.OpenWithPresetKitserverFolderToolStripMenuItem2.Text = "Open with Preset Kitserver Folder"
        '
        'SaveFilesToolStripMenuItem2
        '
        Me.SaveFilesToolStripMenuItem2.Enabled = False
        Me.SaveFilesToolStripMenuItem2.Image = My.Resources.Resources.Save_Files_16
        Me.SaveFilesToolStripMenuItem2.Name = "SaveFilesToolStripMenuItem2"
        Me.SaveFilesToolStripMenuItem2.Size = New System.Drawing.Size(248, 22)
        Me.SaveFilesToolStripMenuItem2.Text = "Save Files"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(245, 6)
        '
        'LoadCopaLibertadoresDataToolStripMenuItem1
        '
        Me.LoadCopaLibertadoresDataToolStripMenuItem1.Name = "LoadCopaLibertadoresDataToolStripMenuItem1"
        Me.LoadCopaLibertadoresDataToolStripMenuItem1.Size = New System.Drawing.Size(248, 22)
        Me.LoadCopaLibertadoresDataToolStripMenuItem1.Text = "Load Copa Libertadores Data"
        '
        'SaveCopaLibertadoresDataToolStripMenuItem1
        '
        Me.SaveCopaLibertadoresDataToolStripMenuItem1.Name = "SaveCopaLibertadoresDataToolStripMenuItem1"
        Me.SaveCopaLibertadoresDataToolStripMenuItem1.Size = New System.Drawing.Size(248, 22)
        Me.SaveCopaLibertadoresDataToolStripMenuItem1.Text = "Save Copa Libertadores Data"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(236, 6)
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = My.Resources.Resources.open
        Me.OpenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.OpenToolStripMenuItem.Text = "&Open OF PES 2013 [PC]"
        '
        'OpenOF2_ToolStripMenuItem
        '
        Me.OpenOF2_ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PES2013PCToolStripMenuItem, Me.PES2012PCToolStripMenuItem, Me.PES2011PCToolStripMenuItem, Me.PES2010PCToolStripMenuItem, Me.PES2009PCToolStripMenuItem, Me.PES2008PCToolStripMenuItem})
        Me.OpenOF2_ToolStripMenuItem.Enabled = False
        Me.OpenOF2_ToolStripMenuItem.Image = My.Resources.Resources.OF2
        Me.OpenOF2_ToolStripMenuItem.Name = "OpenOF2_ToolStripMenuItem"
        Me.OpenOF2_ToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.OpenOF2_ToolStripMenuItem.Text = "Open OF2 "
        '
        'PES2013PCToolStripMenuItem
        '
        Me.PES2013PCToolStripMenuItem.Image = My.Resources.Resources.PES_2013_16
        Me.PES2013PCToolStripMenuItem.Name = "PES2013PCToolStripMenuItem"
        Me.PES2013PCToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.PES2013PCToolStripMenuItem.Text = "PES 2013 [PC]"
        '
        'PES2012PCToolStripMenuItem
        '
        Me.PES2012PCToolStripMenuItem.Enabled = False
        Me.PES2012PCToolStripMenuItem.Image = My.Resources.Resources.PES_2012_16
        Me.PES2012PCToolStripMenuItem.Name = "PES2012PCToolStripMenuItem"
        Me.PES2012PCToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.PES2012PCToolStripMenuItem.Text = "PES 2012 [PC]"
        '
        'PES2011PCToolStripMenuItem
        '
        Me.PES2011PCToolStripMenuItem.Enabled = False
        Me.PES2011PCToolStripMenuItem.Image = My.Resources.Resources.PES_2011_16
        Me.PES2011PCToolStripMenuItem.Name = "PES2011PCToolStripMenuItem"
        Me.PES2011PCToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.PES2011PCToolStripMenuItem.Text = "PES 2011 [PC]"
        '
        'PES2010PCToolStripMenuItem
        '
        Me.PES2010PCToolStripMenuItem.Enabled = False
        Me.PES2010PCToolStripMenuItem.Image = My.Resources.Resources.PES2010_16
        Me.PES2010PCToolStripMenuItem.Name = "PES2010PCToolStripMenuItem"
        Me.PES2010PCToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.PES2010PCToolStripMenuItem.Text = "PES 2010 [PC]"
        '
        'PES2009PCToolStripMenuItem
        '
        Me.PES2009PCToolStripMenuItem.Enabled = False
        Me.PES2009PCToolStripMenuItem.Image = My.Resources.Resources.PES2009_16
        Me.PES2009PCToolStripMenuItem.Name = "PES2009PCToolStripMenuItem"
        Me.PES2009PCToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.PES2009PCToolStripMenuItem.Text = "PES 2009 [PC]"
        '
        'PES2008PCToolStripMenuItem
        '
        Me.PES2008PCToolStripMenuItem.Enabled = False
        Me.PES2008PCToolStripMenuItem.Image = My.Resources.Resources.PES2008_16
        Me.PES2008PCToolStripMenuItem.Name = "PES2008PCToolStripMenuItem"
        Me.PES2008PCToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.PES2008PCToolStripMenuItem.Text = "PES 2008 [PC]"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Enabled = False
        Me.SaveToolStripMenuItem.Image = My.Resources.Resources.Save_16
        Me.SaveToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.SaveToolStripMenuItem.Text = "&Save"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Enabled = False
        Me.SaveAsToolStripMenuItem.Image = My.Resources.Resources.Save_as_16
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.SaveAsToolStripMenuItem.Text = "Save &As"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(236, 6)
        '
        'ChangeOFToVersionToolStripMenuItem
        '
        Me.ChangeOFToVersionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem11, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6})
        Me.ChangeOFToVersionToolStripMenuItem.Enabled = False
        Me.ChangeOFToVersionToolStripMenuItem.Name = "ChangeOFToVersionToolStripMenuItem"
        Me.ChangeOFToVersionToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.ChangeOFToVersionToolStripMenuItem.Text = "Change DLC [OF] version ..."
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(95, 22)
        Me.ToolStripMenuItem2.Text = "0.00"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(95, 22)
        Me.ToolStripMenuItem11.Text = "1.00"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(95, 22)
        Me.ToolStripMenuItem4.Text = "2.00"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Enabled = False
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(95, 22)
        Me.ToolStripMenuItem5.Text = "3.00"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Enabled = False
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(95, 22)
        Me.ToolStripMenuItem6.Text = "4.00"
        '
        'ChangeGameOFVersionToolStripMenuItem
        '
        Me.ChangeGameOFVersionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem13, Me.ToolStripMenuItem14, Me.ToolStripMenuItem15, Me.ToolStripMenuItem16, Me.ToolStripMenuItem3})
        Me.ChangeGameOFVersionToolStripMenuItem.Enabled = False
        Me.ChangeGameOFVersionToolStripMenuItem.Name = "ChangeGameOFVersionToolStripMenuItem"
        Me.ChangeGameOFVersionToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.ChangeGameOFVersionToolStripMenuItem.Text = "Change Game [OF] version ..."
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(95, 22)
        Me.ToolStripMenuItem13.Text = "1.00"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(95, 22)
        Me.ToolStripMenuItem14.Text = "1.01"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Enabled = False
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(95, 22)
        Me.ToolStripMenuItem15.Text = "1.02"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Enabled = False
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(95, 22)
        Me.ToolStripMenuItem16.Text = "1.03"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Enabled = False
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(95, 22)
        Me.ToolStripMenuItem3.Text = "1.06"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(236, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = My.Resources.Resources.Exit_16
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.ExitToolStripMenuItem.Text = "&Exit"
        '
        'ToolsMenu
        '
        Me.ToolsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WildDecrypterToolStripMenuItem, Me.ToolStripSeparator10, Me.CompressFileToolStripMenuItem, Me.DecompressFileToolStripMenuItem, Me.ToolStripSeparator16, Me.DecryptFileToolStripMenuItem, Me.EncryptFileToolStripMenuItem, Me.ToolStripSeparator8, Me.ChecksumUtilityToolStripMenuItem, Me.FaceScanConverterConvertPES2009ToPES2010ScanFaceToolStripMenuItem, Me.PatchMakerToolStripMenuItem, Me.ToolStripSeparator25, Me.AfficherLesTablesToolStripMenuItem, Me.ShowTableOFOverviewToolStripMenuItem})
        Me.ToolsMenu.Name = "ToolsMenu"
        Me.ToolsMenu.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.ToolsMenu.Size = New System.Drawing.Size(48, 20)
        Me.ToolsMenu.Text = "&Tools"
        '
        'WildDecrypterToolStripMenuItem
        '
        Me.WildDecrypterToolStripMenuItem.Name = "WildDecrypterToolStripMenuItem"
        Me.WildDecrypterToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.WildDecrypterToolStripMenuItem.Size = New System.Drawing.Size(642, 22)
        Me.WildDecrypterToolStripMenuItem.Text = "Wild@ Decrypter"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(639, 6)
        '
        'CompressFileToolStripMenuItem
        '
        Me.CompressFileToolStripMenuItem.Image = My.Resources.Resources.compress16x16
        Me.CompressFileToolStripMenuItem.Name = "CompressFileToolStripMenuItem"
        Me.CompressFileToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CompressFileToolStripMenuItem.Size = New System.Drawing.Size(642, 22)
        Me.CompressFileToolStripMenuItem.Text = "Compress (Zlib) File"
        '
        'DecompressFileToolStripMenuItem
        '
        Me.DecompressFileToolStripMenuItem.Image = My.Resources.Resources.decompress16x16
        Me.DecompressFileToolStripMenuItem.Name = "DecompressFileToolStripMenuItem"
        Me.DecompressFileToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.DecompressFileToolStripMenuItem.Size = New System.Drawing.Size(642, 22)
        Me.DecompressFileToolStripMenuItem.Text = "Decompress (UnZlib) File"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(639, 6)
        '
        'DecryptFileToolStripMenuItem
        '
        Me.DecryptFileToolStripMenuItem.Enabled = False
        Me.DecryptFileToolStripMenuItem.Image = My.Resources.Resources.Decrypt_16
        Me.DecryptFileToolStripMenuItem.Name = "DecryptFileToolStripMenuItem"
        Me.DecryptFileToolStripMenuItem.Size = New System.Drawing.Size(642, 22)
        Me.DecryptFileToolStripMenuItem.Text = "Decrypt File"
        '
        'EncryptFileToolStripMenuItem
        '
        Me.EncryptFileToolStripMenuItem.Enabled = False
        Me.EncryptFileToolStripMenuItem.Image = My.Resources.Resources.Encrypt_16
        Me.EncryptFileToolStripMenuItem.Name = "EncryptFileToolStripMenuItem"
        Me.EncryptFileToolStripMenuItem.Size = New System.Drawing.Size(642, 22)
        Me.EncryptFileToolStripMenuItem.Text = "Encrypt File"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(639, 6)
        '
        'ChecksumUtilityToolStripMenuItem
        '
        Me.ChecksumUtilityToolStripMenuItem.Enabled = False
        Me.ChecksumUtilityToolStripMenuItem.Image = My.Resources.Resources.checksum
        Me.ChecksumUtilityToolStripMenuItem.Name = "ChecksumUtilityToolStripMenuItem"
        Me.ChecksumUtilityToolStripMenuItem.Size = New System.Drawing.Size(642, 22)
        Me.ChecksumUtilityToolStripMenuItem.Text = "Checksum Utility and Version Manager (Calculate checksum and change version of di" & _
    "fferents PES 2013 files)"
        '
        'FaceScanConverterConvertPES2009ToPES2010ScanFaceToolStripMenuItem
        '
        Me.FaceScanConverterConvertPES2009ToPES2010ScanFaceToolStripMenuItem.Enabled = False
        Me.FaceScanConverterConvertPES2009ToPES2010ScanFaceToolStripMenuItem.Name = "FaceScanConverterConvertPES2009ToPES2010ScanFaceToolStripMenuItem"
        Me.FaceScanConverterConvertPES2009ToPES2010ScanFaceToolStripMenuItem.Size = New System.Drawing.Size(642, 22)
        Me.FaceScanConverterConvertPES2009ToPES2010ScanFaceToolStripMenuItem.Text = "Face Scan Converter (Convert PES2012 to PES2013 Scan Face)"
        '
        'PatchMakerToolStripMenuItem
        '
        Me.PatchMakerToolStripMenuItem.Name = "PatchMakerToolStripMenuItem"
        Me.PatchMakerToolStripMenuItem.Size = New System.Drawing.Size(642, 22)
        Me.PatchMakerToolStripMenuItem.Text = "Patch Maker"
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(639, 6)
        '
        'AfficherLesTablesToolStripMenuItem
        '
        Me.AfficherLesTablesToolStripMenuItem.Image = My.Resources.Resources.tables
        Me.AfficherLesTablesToolStripMenuItem.Name = "AfficherLesTablesToolStripMenuItem"
        Me.AfficherLesTablesToolStripMenuItem.Size = New System.Drawing.Size(642, 22)
        Me.AfficherLesTablesToolStripMenuItem.Text = "Show DataTables"
        '
        'ShowTableOFOverviewToolStripMenuItem
        '
        Me.ShowTableOFOverviewToolStripMenuItem.Enabled = False
        Me.ShowTableOFOverviewToolStripMenuItem.Name = "ShowTableOFOverviewToolStripMenuItem"
        Me.ShowTableOFOverviewToolStripMenuItem.Size = New System.Drawing.Size(642, 22)
        Me.ShowTableOFOverviewToolStripMenuItem.Text = "Show Table OF overview"
        '
        'OptionsMenu
        '
        Me.OptionsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConfigurationsToolStripMenuItem})
        Me.OptionsMenu.Name = "OptionsMenu"
        Me.OptionsMenu.Size = New System.Drawing.Size(61, 20)
        Me.OptionsMenu.Text = "&Options"
        '
        'ConfigurationsToolStripMenuItem
        '
        Me.ConfigurationsToolStripMenuItem.Image = My.Resources.Resources.configuration
        Me.ConfigurationsToolStripMenuItem.Name = "ConfigurationsToolStripMenuItem"
        Me.ConfigurationsToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.ConfigurationsToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ConfigurationsToolStripMenuItem.Text = "Configurations"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReadmetxtToolStripMenuItem, Me.WebsiteToolStripMenuItem, Me.FollowPEESOnFacebookToolStripMenuItem, Me.SupportForumsToolStripMenuItem, Me.DonateToolStripMenuItem, Me.ToolStripSeparator29, Me.UsefulLinksToolStripMenuItem, Me.ToolStripSeparator6, Me.CheckUpdateToolStripMenuItem, Me.ToolStripSeparator20, Me.AboutToolStripMenuItem})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(24, 20)
        Me.HelpMenu.Text = "&?"
        '
        'ReadmetxtToolStripMenuItem
        '
        Me.ReadmetxtToolStripMenuItem.Image = My.Resources.Resources.Readme_16
        Me.ReadmetxtToolStripMenuItem.Name = "ReadmetxtToolStripMenuItem"
        Me.ReadmetxtToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.ReadmetxtToolStripMenuItem.Text = "Readme.txt"
        '
        'WebsiteToolStripMenuItem
        '
        Me.WebsiteToolStripMenuItem.Image = My.Resources.Resources.Website_16
        Me.WebsiteToolStripMenuItem.Name = "WebsiteToolStripMenuItem"
        Me.WebsiteToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.WebsiteToolStripMenuItem.Text = "PEES Official Website"
        '
        'FollowPEESOnFacebookToolStripMenuItem
        '
        Me.FollowPEESOnFacebookToolStripMenuItem.Image = My.Resources.Resources.facebook
        Me.FollowPEESOnFacebookToolStripMenuItem.Name = "FollowPEESOnFacebookToolStripMenuItem"
        Me.FollowPEESOnFacebookToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.FollowPEESOnFacebookToolStripMenuItem.Text = "Follow PEES on Facebook"
        '
        'SupportForumsToolStripMenuItem
        '
        Me.SupportForumsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnglishSupportForumEvoWebToolStripMenuItem, Me.FrenchSupportForumproevoxoiitToolStripMenuItem})
        Me.SupportForumsToolStripMenuItem.Image = My.Resources.Resources.forums
        Me.SupportForumsToolStripMenuItem.Name = "SupportForumsToolStripMenuItem"
        Me.SupportForumsToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.SupportForumsToolStripMenuItem.Text = "Support Forums"
        '
        'EnglishSupportForumEvoWebToolStripMenuItem
        '
        Me.EnglishSupportForumEvoWebToolStripMenuItem.Image = My.Resources.Resources.evo_web07
        Me.EnglishSupportForumEvoWebToolStripMenuItem.Name = "EnglishSupportForumEvoWebToolStripMenuItem"
        Me.EnglishSupportForumEvoWebToolStripMenuItem.Size = New System.Drawing.Size(275, 22)
        Me.EnglishSupportForumEvoWebToolStripMenuItem.Text = "English Support Forum (Evo-Web)"
        '
        'FrenchSupportForumproevoxoiitToolStripMenuItem
        '
        Me.FrenchSupportForumproevoxoiitToolStripMenuItem.Name = "FrenchSupportForumproevoxoiitToolStripMenuItem"
        Me.FrenchSupportForumproevoxoiitToolStripMenuItem.Size = New System.Drawing.Size(275, 22)
        Me.FrenchSupportForumproevoxoiitToolStripMenuItem.Text = "French Support Forum (pro-evo.xooit)"
        '
        'DonateToolStripMenuItem
        '
        Me.DonateToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Italic)
        Me.DonateToolStripMenuItem.Image = My.Resources.Resources.Paypal_16
        Me.DonateToolStripMenuItem.Name = "DonateToolStripMenuItem"
        Me.DonateToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.DonateToolStripMenuItem.Text = "Donate via paypal"
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.ToolStripSeparator29.Size = New System.Drawing.Size(234, 6)
        '
        'UsefulLinksToolStripMenuItem
        '
        Me.UsefulLinksToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PesdatabaseToolStripMenuItem, Me.FootballSquadsToolStripMenuItem, Me.FootballDatabaseToolStripMenuItem, Me.EvoWebToolStripMenuItem, Me.ModdingWayToolStripMenuItem, Me.Kitserver2012ToolStripMenuItem})
        Me.UsefulLinksToolStripMenuItem.Image = My.Resources.Resources.Useful_Website
        Me.UsefulLinksToolStripMenuItem.Name = "UsefulLinksToolStripMenuItem"
        Me.UsefulLinksToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.UsefulLinksToolStripMenuItem.Text = "Useful Websites"
        '
        'PesdatabaseToolStripMenuItem
        '
        Me.PesdatabaseToolStripMenuItem.Name = "PesdatabaseToolStripMenuItem"
        Me.PesdatabaseToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.PesdatabaseToolStripMenuItem.Text = "Pes Stats Database"
        '
        'FootballSquadsToolStripMenuItem
        '
        Me.FootballSquadsToolStripMenuItem.Name = "FootballSquadsToolStripMenuItem"
        Me.FootballSquadsToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.FootballSquadsToolStripMenuItem.Text = "Football Squads"
        '
        'FootballDatabaseToolStripMenuItem
        '
        Me.FootballDatabaseToolStripMenuItem.Name = "FootballDatabaseToolStripMenuItem"
        Me.FootballDatabaseToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.FootballDatabaseToolStripMenuItem.Text = "Football Database"
        '
        'EvoWebToolStripMenuItem
        '
        Me.EvoWebToolStripMenuItem.Image = My.Resources.Resources.evo_web07
        Me.EvoWebToolStripMenuItem.Name = "EvoWebToolStripMenuItem"
        Me.EvoWebToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.EvoWebToolStripMenuItem.Text = "Evo Web"
        '
        'ModdingWayToolStripMenuItem
        '
        Me.ModdingWayToolStripMenuItem.Name = "ModdingWayToolStripMenuItem"
        Me.ModdingWayToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.ModdingWayToolStripMenuItem.Text = "Modding Way"
        '
        'Kitserver2012ToolStripMenuItem
        '
        Me.Kitserver2012ToolStripMenuItem.Image = My.Resources.Resources.ks13_16
        Me.Kitserver2012ToolStripMenuItem.Name = "Kitserver2012ToolStripMenuItem"
        Me.Kitserver2012ToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.Kitserver2012ToolStripMenuItem.Text = "Kitserver 2013"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(234, 6)
        '
        'CheckUpdateToolStripMenuItem
        '
        Me.CheckUpdateToolStripMenuItem.Image = My.Resources.Resources.Update_16
        Me.CheckUpdateToolStripMenuItem.Name = "CheckUpdateToolStripMenuItem"
        Me.CheckUpdateToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.CheckUpdateToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.CheckUpdateToolStripMenuItem.Text = "Check for Update"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(234, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = My.Resources.Resources.Information_16
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.AboutToolStripMenuItem.Text = "&About PRO-EVO Editing Studio"
        '
        'StatusStrip
        '
        Me.StatusStrip.AutoSize = False
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel_Infos, Me.ToolStripStatusLabel_Game_Version, Me.ToolStripSplitButton_Game_Version, Me.ToolStripStatusLabel_DLC_Version, Me.ToolStripSplitButton_DLC_Version, Me.ToolStripStatusLabel_Profils, Me.ToolStripComboBox_Profiles, Me.ToolStripStatusLabel_PES_Version, Me.ToolStripStatusLabel_Support, Me.ToolStripProgressBar1})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 834)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.StatusStrip.Size = New System.Drawing.Size(1015, 25)
        Me.StatusStrip.TabIndex = 15
        Me.StatusStrip.Text = "StatusStrip"
        '
        'ToolStripStatusLabel_Infos
        '
        Me.ToolStripStatusLabel_Infos.AutoSize = False
        Me.ToolStripStatusLabel_Infos.Name = "ToolStripStatusLabel_Infos"
        Me.ToolStripStatusLabel_Infos.Size = New System.Drawing.Size(320, 20)
        Me.ToolStripStatusLabel_Infos.Text = "Ready."
        Me.ToolStripStatusLabel_Infos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel_Game_Version
        '
        Me.ToolStripStatusLabel_Game_Version.AutoSize = False
        Me.ToolStripStatusLabel_Game_Version.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel_Game_Version.Name = "ToolStripStatusLabel_Game_Version"
        Me.ToolStripStatusLabel_Game_Version.Size = New System.Drawing.Size(88, 20)
        Me.ToolStripStatusLabel_Game_Version.Text = "Game Version :"
        Me.ToolStripStatusLabel_Game_Version.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripSplitButton_Game_Version
        '
        Me.ToolStripSplitButton_Game_Version.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSplitButton_Game_Version.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripComboBox_Choose_Game_Version})
        Me.ToolStripSplitButton_Game_Version.Enabled = False
        Me.ToolStripSplitButton_Game_Version.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton_Game_Version.Name = "ToolStripSplitButton_Game_Version"
        Me.ToolStripSplitButton_Game_Version.Size = New System.Drawing.Size(43, 23)
        Me.ToolStripSplitButton_Game_Version.Text = "Ver."
        '
        'ToolStripComboBox_Choose_Game_Version
        '
        Me.ToolStripComboBox_Choose_Game_Version.Items.AddRange(New Object() {"1.00", "1.01"})
        Me.ToolStripComboBox_Choose_Game_Version.Name = "ToolStripComboBox_Choose_Game_Version"
        Me.ToolStripComboBox_Choose_Game_Version.Size = New System.Drawing.Size(130, 23)
        Me.ToolStripComboBox_Choose_Game_Version.Text = "Choose your version"
        '
        'ToolStripStatusLabel_DLC_Version
        '
        Me.ToolStripStatusLabel_DLC_Version.AutoSize = False
        Me.ToolStripStatusLabel_DLC_Version.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel_DLC_Version.Name = "ToolStripStatusLabel_DLC_Version"
        Me.ToolStripStatusLabel_DLC_Version.Size = New System.Drawing.Size(80, 20)
        Me.ToolStripStatusLabel_DLC_Version.Text = "DLC Version :"
        Me.ToolStripStatusLabel_DLC_Version.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripSplitButton_DLC_Version
        '
        Me.ToolStripSplitButton_DLC_Version.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSplitButton_DLC_Version.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripComboBox_Choose_DLC_Version})
        Me.ToolStripSplitButton_DLC_Version.Enabled = False
        Me.ToolStripSplitButton_DLC_Version.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton_DLC_Version.Name = "ToolStripSplitButton_DLC_Version"
        Me.ToolStripSplitButton_DLC_Version.Size = New System.Drawing.Size(43, 23)
        Me.ToolStripSplitButton_DLC_Version.Text = "Ver."
        '
        'ToolStripComboBox_Choose_DLC_Version
        '
        Me.ToolStripComboBox_Choose_DLC_Version.Items.AddRange(New Object() {"0.00", "1.00", "2.00"})
        Me.ToolStripComboBox_Choose_DLC_Version.Name = "ToolStripComboBox_Choose_DLC_Version"
        Me.ToolStripComboBox_Choose_DLC_Version.Size = New System.Drawing.Size(130, 23)
        Me.ToolStripComboBox_Choose_DLC_Version.Text = "Choose your version"
        '
        'ToolStripStatusLabel_Profils
        '
        Me.ToolStripStatusLabel_Profils.AutoSize = False
        Me.ToolStripStatusLabel_Profils.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel_Profils.Name = "ToolStripStatusLabel_Profils"
        Me.ToolStripStatusLabel_Profils.Size = New System.Drawing.Size(50, 20)
        Me.ToolStripStatusLabel_Profils.Text = "Profile :"
        Me.ToolStripStatusLabel_Profils.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripComboBox_Profiles
        '
        Me.ToolStripComboBox_Profiles.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripComboBox_Profiles.MaxDropDownItems = 20
        Me.ToolStripComboBox_Profiles.Name = "ToolStripComboBox_Profiles"
        Me.ToolStripComboBox_Profiles.Size = New System.Drawing.Size(170, 25)
        '
        'ToolStripStatusLabel_PES_Version
        '
        Me.ToolStripStatusLabel_PES_Version.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStripStatusLabel_PES_Version.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripStatusLabel_PES_Version.Image = My.Resources.Resources.PES_2013_16
        Me.ToolStripStatusLabel_PES_Version.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripStatusLabel_PES_Version.Name = "ToolStripStatusLabel_PES_Version"
        Me.ToolStripStatusLabel_PES_Version.Size = New System.Drawing.Size(16, 20)
        Me.ToolStripStatusLabel_PES_Version.Text = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel_PES_Version.ToolTipText = "PES 2013"
        '
        'ToolStripStatusLabel_Support
        '
        Me.ToolStripStatusLabel_Support.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStripStatusLabel_Support.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripStatusLabel_Support.Image = My.Resources.Resources.DVD
        Me.ToolStripStatusLabel_Support.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripStatusLabel_Support.Name = "ToolStripStatusLabel_Support"
        Me.ToolStripStatusLabel_Support.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripStatusLabel_Support.Text = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel_Support.ToolTipText = "PC Windows"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(120, 19)
        Me.ToolStripProgressBar1.Step = 1
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(27, 18)
        Me.ToolStripStatusLabel.Text = "État"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(117, 17)
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 18)
        '
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.Color.LemonChiffon
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Tips"
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(132, 278)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(59, 21)
        Me.ComboBox4.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.ComboBox4, "L'ordre A-B-C représente la probabilité décroissante de se blesser." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Button3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button3.Location = New System.Drawing.Point(385, 539)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(195, 35)
        Me.Button3.TabIndex = 43
        Me.Button3.Text = "Créer nouveau Joueur"
        Me.ToolTip1.SetToolTip(Me.Button3, "Not working !")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.ImageIndex = 9
        Me.Button4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button4.Location = New System.Drawing.Point(6, 539)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(195, 35)
        Me.Button4.TabIndex = 25
        Me.Button4.Text = "Accepter"
        Me.ToolTip1.SetToolTip(Me.Button4, "Enregistre vos modifications" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pensez à sauvegarder votre OF  !")
        Me.Button4.UseVisualStyleBackColor = True
        '
        'ComboBox13
        '
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {"A", "B", "C"})
        Me.ComboBox13.Location = New System.Drawing.Point(132, 278)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(59, 21)
        Me.ComboBox13.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.ComboBox13, "L'ordre A-B-C représente la probabilité décroissante de se blesser." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.ImageIndex = 9
        Me.Button5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button5.Location = New System.Drawing.Point(353, 560)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(230, 29)
        Me.Button5.TabIndex = 33
        Me.Button5.Text = "Accepter"
        Me.ToolTip1.SetToolTip(Me.Button5, "Enregistre vos modifications" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pensez à sauvegarder votre OF  !")
        Me.Button5.UseVisualStyleBackColor = True
        '
        'GroupBox57
        '
        Me.GroupBox57.Controls.Add(Me.Label292)
        Me.GroupBox57.Controls.Add(Me.Label293)
        Me.GroupBox57.Controls.Add(Me.ListBox7)
        Me.GroupBox57.Location = New System.Drawing.Point(283, 137)
        Me.GroupBox57.Name = "GroupBox57"
        Me.GroupBox57.Size = New System.Drawing.Size(344, 426)
        Me.GroupBox57.TabIndex = 47
        Me.GroupBox57.TabStop = False
        Me.GroupBox57.Text = "OF2 "
        Me.ToolTip1.SetToolTip(Me.GroupBox57, "Available only when OF2 loaded !")
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label292.Location = New System.Drawing.Point(275, 333)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(51, 13)
        Me.Label292.TabIndex = 3
        Me.Label292.Text = "Label292"
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label293.Location = New System.Drawing.Point(275, 23)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(51, 13)
        Me.Label293.TabIndex = 2
        Me.Label293.Text = "Label293"
        '
        'ListBox7
        '
        Me.ListBox7.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.ListBox7.FormattingEnabled = True
        Me.ListBox7.ItemHeight = 14
        Me.ListBox7.Location = New System.Drawing.Point(7, 23)
        Me.ListBox7.Name = "ListBox7"
        Me.ListBox7.Size = New System.Drawing.Size(262, 396)
        Me.ListBox7.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.ListBox7, "List of Team from OF2 !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Just drag and drop the " & _
        "Team OF2 you want to import  in the list Team OF1 !")
        '
        'Button12
        '
        Me.Button12.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.ImageIndex = 9
        Me.Button12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button12.Location = New System.Drawing.Point(169, 79)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(164, 35)
        Me.Button12.TabIndex = 53
        Me.Button12.Text = "Accepter"
        Me.ToolTip1.SetToolTip(Me.Button12, "Enregistre vos modifications" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pensez à sauvegarder votre OF  !")
        Me.Button12.UseVisualStyleBackColor = True
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(90, 67)
        Me.TextBox15.MaxLength = 3
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(40, 20)
        Me.TextBox15.TabIndex = 45
        Me.ToolTip1.SetToolTip(Me.TextBox15, "Enter here the new short name of team !")
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(90, 40)
        Me.TextBox16.MaxLength = 29
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(244, 20)
        Me.TextBox16.TabIndex = 44
        Me.ToolTip1.SetToolTip(Me.TextBox16, "Enter here the new name of team")
        '
        'Button13
        '
        Me.Button13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button13.Location = New System.Drawing.Point(258, 586)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(75, 23)
        Me.Button13.TabIndex = 29
        Me.Button13.Text = "Free 2"
        Me.ToolTip1.SetToolTip(Me.Button13, "Make free player !!!")
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button14.Location = New System.Drawing.Point(3, 586)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(75, 23)
        Me.Button14.TabIndex = 28
        Me.Button14.Text = "Free 1"
        Me.ToolTip1.SetToolTip(Me.Button14, "Make free player !!!")
        Me.Button14.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.ImageKey = "(aucun)"
        Me.RadioButton1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton1.Location = New System.Drawing.Point(16, 16)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(68, 17)
        Me.RadioButton1.TabIndex = 19
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Echange"
        Me.ToolTip1.SetToolTip(Me.RadioButton1, "Check here to use swap transfer method !")
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton2.Location = New System.Drawing.Point(192, 17)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(73, 17)
        Me.RadioButton2.TabIndex = 17
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Remplace"
        Me.ToolTip1.SetToolTip(Me.RadioButton2, "Check here to use replace transfer method !")
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton3.Location = New System.Drawing.Point(115, 16)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(49, 17)
        Me.RadioButton3.TabIndex = 18
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Ajout"
        Me.ToolTip1.SetToolTip(Me.RadioButton3, "Check here to use add transfer method !")
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'ListView9
        '
        Me.ListView9.AllowDrop = True
        Me.ListView9.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader25, Me.ColumnHeader26, Me.ColumnHeader27})
        Me.ListView9.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.ListView9.FullRowSelect = True
        Me.ListView9.GridLines = True
        Me.ListView9.Location = New System.Drawing.Point(258, 75)
        Me.ListView9.Name = "ListView9"
        Me.ListView9.Size = New System.Drawing.Size(234, 507)
        Me.ListView9.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.ListView9, "List Team 2")
        Me.ListView9.UseCompatibleStateImageBehavior = False
        '
        'ColumnHeader25
        '
        Me.ColumnHeader25.DisplayIndex = 1
        Me.ColumnHeader25.Text = "NOM"
        Me.ColumnHeader25.Width = 145
        '
        'ColumnHeader26
        '
        Me.ColumnHeader26.DisplayIndex = 2
        Me.ColumnHeader26.Text = "N°"
        Me.ColumnHeader26.Width = 40
        '
        'ColumnHeader27
        '
        Me.ColumnHeader27.DisplayIndex = 0
        Me.ColumnHeader27.Text = "POS"
        Me.ColumnHeader27.Width = 45
        '
        'ComboBox17
        '
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Location = New System.Drawing.Point(258, 48)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(233, 21)
        Me.ComboBox17.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.ComboBox17, "Select List Team 2")
        '
        'ComboBox18
        '
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Location = New System.Drawing.Point(6, 48)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(233, 21)
        Me.ComboBox18.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.ComboBox18, "Select List team 1")
        '
        'ListView10
        '
        Me.ListView10.AllowDrop = True
        Me.ListView10.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader28, Me.ColumnHeader29, Me.ColumnHeader30})
        Me.ListView10.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.ListView10.FullRowSelect = True
        Me.ListView10.GridLines = True
        Me.ListView10.Location = New System.Drawing.Point(6, 75)
        Me.ListView10.Name = "ListView10"
        Me.ListView10.Size = New System.Drawing.Size(234, 507)
        Me.ListView10.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.ListView10, "List Team 1")
        Me.ListView10.UseCompatibleStateImageBehavior = False
        '
        'ColumnHeader28
        '
        Me.ColumnHeader28.DisplayIndex = 1
        Me.ColumnHeader28.Text = "NOM"
        Me.ColumnHeader28.Width = 145
        '
        'ColumnHeader29
        '
        Me.ColumnHeader29.DisplayIndex = 2
        Me.ColumnHeader29.Text = "N°"
        Me.ColumnHeader29.Width = 40
        '
        'ColumnHeader30
        '
        Me.ColumnHeader30.DisplayIndex = 0
        Me.ColumnHeader30.Text = "POS"
        Me.ColumnHeader30.Width = 45
        '
        'ComboBox19
        '
        Me.ComboBox19.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Items.AddRange(New Object() {" -", " + ", " =", " - %", "+ %"})
        Me.ComboBox19.Location = New System.Drawing.Point(6, 20)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(237, 24)
        Me.ComboBox19.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.ComboBox19, "Select method want to apply to make your change here !")
        '
        'ComboBox20
        '
        Me.ComboBox20.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Items.AddRange(New Object() {"1-99 stats", "Attaque", "Defense", "Equilibre", "Condition Physique", "Vitesse Maximum", "Accélération", "Réaction", "Agilité", "Précision Dribble", "Vitesse Dribble", "Précision Passe Courte", "Vitesse Passe Courte", "Précision Passe Longue", "Vitesse Passe Longue", "Précision Tir", "Puissance Tir", "Technique Tir", "Précision CF", "Effet", "Tête", "Détente", "Technique", "Agressivité", "Mental", "Technique Gardien", "Jeu d'équipe", "1-8 stats", "Endurance", "Précision Pied Faible", "Fréquence Pied Faible"})
        Me.ComboBox20.Location = New System.Drawing.Point(6, 20)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(237, 24)
        Me.ComboBox20.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.ComboBox20, "Select each stat or all stats you want to change here !")
        '
        'ComboBox21
        '
        Me.ComboBox21.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Items.AddRange(New Object() {"Tous les joueurs", "CF", "SS", "WF", "AMF", "SMF", "CMF", "WB", "DMF", "SB", "CB", "SWP", "GK"})
        Me.ComboBox21.Location = New System.Drawing.Point(6, 20)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(237, 24)
        Me.ComboBox21.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.ComboBox21, "Select each position or all players you want to change here !")
        '
        'ComboBox23
        '
        Me.ComboBox23.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Location = New System.Drawing.Point(6, 20)
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.Size = New System.Drawing.Size(237, 24)
        Me.ComboBox23.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.ComboBox23, "Select each team or all teams you want to change !")
        '
        'NumericUpDown80
        '
        Me.NumericUpDown80.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.NumericUpDown80.Location = New System.Drawing.Point(88, 256)

    End Sub


End Class
