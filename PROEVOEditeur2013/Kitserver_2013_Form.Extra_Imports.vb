Imports System.io.File
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Web.HttpUtility
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports Be.Windows.Forms
Imports System.Drawing.Drawing2D
Imports Microsoft.Office.Interop
Imports SearchComboBox
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel
Imports System.Net.Mail
Imports System.Net.WebProxy

Partial Public Class Kitserver_2013_Form
    Inherits System.Windows.Forms.Form

End Class
