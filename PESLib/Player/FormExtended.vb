Namespace Player

    ''' <summary>
    ''' Base of the editor's MDI main window (Main_2013_Form, Global_Editing_2013_Form). It only adds
    ''' the way the editing windows are opened in it.
    ''' </summary>
    Public Class FormExtended
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Opens frm as an MDI child of this window, one window per form type. When a child of the
        ''' same type is already open, that one is brought to the front and frm, never shown, is
        ''' disposed. The shown window sets the program's reference to itself in its Load handler
        ''' (for example Leagues_Form = Me), which runs inside Show, so the reference points at the
        ''' visible window when this returns.
        ''' </summary>
        Public Sub CheckMdiChildren(ByVal frm As System.Windows.Forms.Form)
            For Each child As System.Windows.Forms.Form In Me.MdiChildren
                If child.GetType() Is frm.GetType() AndAlso child IsNot frm Then
                    child.BringToFront()
                    child.Activate()
                    frm.Dispose()
                    Exit Sub
                End If
            Next
            frm.MdiParent = Me
            frm.Show()
            frm.Activate()
        End Sub

    End Class

End Namespace
