Public Class frm1

    Private WithEvents f2 As frm2

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' If f2 is undefined (= nothing) OR f2 have been 
        ' closed by the user then create new form,
        ' else (f2 is not closed by the user)
        ' Make it normal (If it's maximized or minimized) and
        ' Bring it to the front.
        If IsNothing(f2) Then
            f2 = New frm2
            ' The default frmparent instance is the main form, the MDI container.
            f2.MdiParent = My.Forms.frmparent
            f2.Show()
        Else
            ' Closing disposes the child but f2 keeps the reference, so a disposed f2 is replaced.
            If Not f2.IsDisposed Then
                f2.WindowState = FormWindowState.Normal
                f2.BringToFront()
            Else
                f2 = New frm2
                f2.MdiParent = My.Forms.frmparent
                f2.Show()
            End If
        End If

    End Sub
End Class
