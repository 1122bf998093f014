#Region "Imports"
Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Resources
Imports System.Drawing.Bitmap
Imports System.Drawing.Color
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Drawing.Graphics
Imports System.Text.Encoding
Imports System.Math
Imports System.Runtime
Imports System.IO.Path
Imports System.IO.File
Imports System.Text.RegularExpressions.Regex
Imports Microsoft.VisualBasic.FileIO.FileSystem
#End Region

Partial Public Class Kitserver_2013_Form
    Inherits System.Windows.Forms.Form

End Class
