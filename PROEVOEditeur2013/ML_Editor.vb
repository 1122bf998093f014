' Partial form class with designer-declared controls and public state for other code. Labels, text
' boxes, combo boxes, a picture box and a color dialog are WithEvents fields. Public fields hold
' byte buffers, a save path and ML, Kits09LM and Team09LM objects.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ML_Editor
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach through Handles clauses, and assigning another control to the
    ''' field moves those handlers to it.
    ''' </summary>
    Friend WithEvents Label976 As System.Windows.Forms.Label
    Friend WithEvents TextBox223 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox224 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxGKH_cv0f As System.Windows.Forms.ComboBox
    Friend WithEvents Label977 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxGKHomeColorML As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox225 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox226 As System.Windows.Forms.TextBox
    Friend WithEvents Label978 As System.Windows.Forms.Label
    Friend WithEvents Label979 As System.Windows.Forms.Label
    Friend WithEvents Label980 As System.Windows.Forms.Label
    Friend WithEvents Label981 As System.Windows.Forms.Label
    Friend WithEvents Label982 As System.Windows.Forms.Label
    Friend WithEvents Label983 As System.Windows.Forms.Label
    Friend WithEvents Label984 As System.Windows.Forms.Label
    Friend WithEvents Label985 As System.Windows.Forms.Label
    Friend WithEvents Label986 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxGKH_cv06 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox92 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox93 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox94 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox95 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox96 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox97 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox98 As System.Windows.Forms.ComboBox
    Friend WithEvents Label987 As System.Windows.Forms.Label
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog

    ''' <summary>
    ''' Declared without a size, so it stays Nothing until code assigns an array, and indexing it
    ''' earlier throws.
    ''' </summary>
    Public srcML() As Byte
    Public PathSaveML As String
    ''' <summary>
    ''' As New builds the object during form construction, so it is never Nothing at first.
    ''' </summary>
    Public tLM As New ML
    Public kits09LM As New Kits09LM
    ''' <summary>
    ''' Starts as Nothing, like srcML.
    ''' </summary>
    Public kitsLM() As Byte
    Public t09LM As New Team09LM
    Public teamLM() As Byte
End Class
