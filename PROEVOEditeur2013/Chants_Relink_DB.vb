' Designer half of a form that declares a tab page and an event-bound save button, builds its
' controls in the constructor, and frees its component container when disposed.
Option Strict Off
Imports System.Windows.Forms
Imports System.Data.OleDb
Imports System.ComponentModel
Imports Microsoft.Win32
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Chants_Relink_DB
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents BtnSave_Chants As System.Windows.Forms.Button

    ''' <summary>
    ''' Holds Nothing until code outside this class assigns a row.
    ''' </summary>
    Public row As System.Data.DataRow

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Skip managed cleanup when called from the finalizer or when no container was
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally, so base disposal happens even if the container's Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
