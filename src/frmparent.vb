Public Class frmparent
    Private WithEvents f1 As frm1

    Private Sub frmparent_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' If f1 is undefined (= nothing) OR f1 have been 
        ' closed by the user then create new form,
        ' else (f1 is not closed by the user)
        ' Make it normal (If it's maximized or minimized) and
        ' Bring it to the front.
        If IsNothing(f1) Then
            ' Load runs once per form, so f1 is still Nothing here and the other branches never
            ' run.
            f1 = New frm1
            ' Needs IsMdiContainer, set in the designer.
            f1.MdiParent = Me
            f1.Show()
        Else
            If Not f1.IsDisposed Then
                f1.WindowState = FormWindowState.Normal
                f1.BringToFront()
            Else
                f1 = New frm1
                f1.MdiParent = Me
                f1.Show()
            End If
        End If
    End Sub
End Class
