' Sets up flicker-free, owner-drawn painting for the form as it loads, then shows it maximized.
Imports FreeImageAPI
Imports System.Drawing.Imaging
Imports System.Reflection.Assembly
Imports ComponentFactory.Krypton.Toolkit
Imports DevExpress.XtraEditors

Partial Public Class Kitserver_2013_Form
    Inherits System.Windows.Forms.Form

#Region "PERF"

    Private Sub Kitserver_2013_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetStyle(ControlStyles.DoubleBuffer, True)
        SetStyle(ControlStyles.UserPaint, True)
        ' With UserPaint and double buffering, this folds background erasing into WM_PAINT,
        ' cutting flicker.
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        WindowState = FormWindowState.Maximized
    End Sub

#End Region

End Class
