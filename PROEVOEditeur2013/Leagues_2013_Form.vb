' Declares one part of a Windows Forms window: toolbar items, data tables and sorted views for
' team records and selections, and stream, bitmap and byte fields for an original and a
' replacement league emblem. The constructor builds the designer controls through
' InitializeComponent, and Dispose releases the component container before the base form.
Imports System.IO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Leagues_2013_Form
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpenImageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripLabel_Image_info As System.Windows.Forms.ToolStripLabel

    ''' <summary>
    ''' Public, so code outside the form can read or replace the search table directly.
    ''' </summary>
    Public tableSearch As DataTable
    Dim tableBlockTmp As DataTable
    Dim row As DataRow
    Dim Sel_ID_Team As Integer
    Dim Teamname As String
    Dim Abrev As String
    Dim Sel_ID_Team2 As Integer
    Dim Teamname2 As String
    Dim Abrev2 As String
    Public vue_triee_Teams_1 As DataView
    Public vue_triee As DataView
    Public vue_triee_ball As DataView
    Public vue_triee2 As DataView
    Public vue_triee2_DB As DataView
    Dim IndexInsertion As Integer
    Dim ctrlPress As Integer = 0

    ''' <summary>
    ''' Separate original and new fields keep the loaded emblem apart from its replacement.
    ''' </summary>
    Public Stream_League_Emblem As Stream
    Public New_Stream_League_Emblem As Stream
    Public Ori_Image_League_Emblem As FreeImageAPI.FreeImageBitmap
    Public New_Image_League_Emblem As FreeImageAPI.FreeImageBitmap
    Public New_Byte_League_Emblem() As Byte

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is still disposed if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
