Imports System.Drawing.Imaging
Imports System.Media
Imports ComponentFactory.Krypton.Toolkit
Imports DevExpress.XtraEditors.DXErrorProvider
Imports PES2013Lib
Imports PESLib.Player

Partial Public Class Global_Editing_2013_Form
    Inherits FormExtended

End Class
