Imports PES2013Lib

Partial Class Players_2013_Form
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBoxPlayerType As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxID As System.Windows.Forms.TextBox
    Friend WithEvents Label405 As System.Windows.Forms.Label
    Friend WithEvents NUDTaille As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUDPoids As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUDAge As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUDSpacing As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TextProgres As System.Windows.Forms.TextBox
    Friend WithEvents ComboPiedFort As System.Windows.Forms.ComboBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextNomDos As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextNom As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label1034 As System.Windows.Forms.Label
    Friend WithEvents Label739 As System.Windows.Forms.Label
    Friend WithEvents NUD_StatsIndiv As System.Windows.Forms.NumericUpDown
    Friend WithEvents ButtonM10 As System.Windows.Forms.Button
    Friend WithEvents ButtonM5 As System.Windows.Forms.Button
    Friend WithEvents ButtonP10 As System.Windows.Forms.Button
    Friend WithEvents ButtonM2 As System.Windows.Forms.Button
    Friend WithEvents ButtonP5 As System.Windows.Forms.Button
    Friend WithEvents ButtonP2 As System.Windows.Forms.Button
    Friend WithEvents BtnSave_Skills As System.Windows.Forms.Button
    Friend WithEvents NUDPrecisionTir As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUDVtPasseLongue As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUDJeuEquipe As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUDTechniqueGardien As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUDMental As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_Attack_Resistance As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUDTechnique As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUDDetente As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUDTete As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUDEffet As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUDPrecisionCF As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUDPuissanceTir As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUDAttaque As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUDPrPasseLongue As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUDVtPasseCourte As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUDPrPasseCourte As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUDVtDribble As System.Windows.Forms.NumericUpDown

End Class
