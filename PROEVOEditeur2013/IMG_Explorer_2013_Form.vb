' Holds the designer side of an image explorer form. It disposes the designer's component
' container and declares the layout: a split container, labels for type, height and width, an
' image control, a hex box and a LINQ instant-feedback source. Public fields hold a data row,
' three path strings and integer counters and selections that other code can set on the form.
' Private streams and byte arrays hold file contents. The buffers for levels 0 to 2 each have a
' matching Unz_ array.
Option Explicit On
Option Strict On

Imports System.IO
Imports System.Security.Cryptography
Imports System.Runtime.InteropServices
Imports System.Data
Imports Queen.Data
Imports Queen.Data.Algorithm
Imports System.Drawing.Imaging
Imports Queen.Data.Wrapper
Imports FreeImageAPI
Imports FreeImageAPI.Metadata
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Filtering
Imports PROEVOEditeur2013.CommonTypesAndModels.CommonTypesAndModels.Algorithm

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class IMG_Explorer_2013_Form
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the components throws.
        Try
            ' The components container stays Nothing when the designer created no components, so
            ' the check prevents a null reference.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents LabelControl_Type As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl_Height As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl_Width As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ImageControl1 As Queens_ImageControl.ImageControl
    Friend WithEvents LinqInstantFeedbackSource1 As DevExpress.Data.Linq.LinqInstantFeedbackSource
    Friend WithEvents HexBox1 As Be.Windows.Forms.HexBox


    Public row As System.Data.DataRow
    Public Filename_IMG As String
    Public Full_Path_IMG As String
    Public Path_IMG As String

    Public SubADX As Integer
    Public Subfile As String
    Public sel_bin As Integer
    Public sel_block As Integer


    Private inputStream As Stream
    Private inputStream2 As Stream
    Private FileTmp() As Byte


    Public NB_Subfile As Integer
    Public NB_Blocks As Integer

    ''' <summary>
    ''' Each buffer starts as Nothing until code assigns an array, so readers must check before
    ''' using its length.
    ''' </summary>
    Private Source_HexEditor() As Byte
    Private Source() As Byte
    Private SubFile_Niveau_0() As Byte
    Private Unz_SubFile_Niveau_0() As Byte
    Private SubFile_Niveau_1() As Byte
    Private Unz_SubFile_Niveau_1() As Byte
    Private SubFile_Niveau_2() As Byte
    Private Unz_SubFile_Niveau_2() As Byte

End Class
