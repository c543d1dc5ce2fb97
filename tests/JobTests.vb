''' <summary>
''' Drives the MDI forms through their controls as a user would: each test shows a fresh frmparent,
''' clicks frm1's btnAdd to open frm2, and checks the children and grid that result. OpenFrm2
''' expects frm1 to be frmparent's first MDI child, so ShowParent must run before it. Each test
''' closes frmparent itself.
''' </summary>
Public Class JobTests

    ' My.Forms keeps its default instances per thread; each test starts a fresh frmparent.
    Private Function ShowParent() As frmparent
        ' Setting the default instance to Nothing makes the next access build a new form, so no
        ' state carries over from an earlier test.
        WindowsApplication1.My.Forms.frmparent = Nothing
        WindowsApplication1.My.Forms.frmparent.Show()
        Return WindowsApplication1.My.Forms.frmparent
    End Function

    Private Function OpenFrm2(ByVal parent As frmparent) As frm2
        ' The cast throws if frm1 is not MdiChildren(0).
        CType(parent.MdiChildren(0), frm1).btnAdd.PerformClick()
        ' Single fails if the click left zero or several frm2 children, which catches duplicate
        ' windows.
        Return parent.MdiChildren.OfType(Of frm2)().Single()
    End Function

    <Fact>
    Public Sub StartShowsFrm1InsideFrmparent()
        Dim parent As frmparent = ShowParent()
        Assert.True(Assert.IsType(Of frm1)(parent.MdiChildren.Single()).Visible)
        parent.Close()
    End Sub

    <Fact>
    Public Sub AddOpensFrm2AndBringsItBack()
        Dim parent As frmparent = ShowParent()
        Dim f2 As frm2 = OpenFrm2(parent)
        Assert.Same(parent, f2.MdiParent)

        f2.WindowState = FormWindowState.Minimized
        ' A second Add while frm2 is open must return the same instance, restored from Minimized.
        Assert.Same(f2, OpenFrm2(parent))
        Assert.Equal(FormWindowState.Normal, f2.WindowState)

        f2.Close()
        ' Once closed, the next Add must build a new frm2 under the same parent.
        Dim f2Again As frm2 = OpenFrm2(parent)
        Assert.NotSame(f2, f2Again)
        Assert.Same(parent, f2Again.MdiParent)
        parent.Close()
    End Sub

    <Fact>
    Public Sub Frm2LoadMarksTheNineCompanyRows()
        Dim parent As frmparent = ShowParent()
        Dim f2 As frm2 = OpenFrm2(parent)
        Assert.Equal("company", CType(f2.dgvkryt.DataSource, DataTable).TableName)
        For no As Integer = 1 To 9
            Dim row As DataGridViewRow = f2.dgvkryt.Rows(no - 1)
            Assert.Equal(no, row.Cells("no").Value)
            Assert.Equal("row " & no, row.Cells("name").Value)
            ' Rows 1 to 3 should read False and rows 4 to 9 True, e.g. no 4 gives True.
            Assert.Equal(If(no > 3, "True", "False"), row.Cells("result").Value)
        Next
        parent.Close()
    End Sub

    <Fact>
    Public Sub Button1MarksEditedRowsAgain()
        Dim parent As frmparent = ShowParent()
        Dim f2 As frm2 = OpenFrm2(parent)
        f2.dgvkryt.Rows(0).Cells("no").Value = 7
        f2.dgvkryt.Rows(5).Cells("no").Value = 2
        f2.dgvkryt.Rows(8).Cells("no").Value = DBNull.Value ' a cleared "no" cell
        ' Expected after re-marking: 7 gives True, 2 gives False, and a DBNull no gives False
        ' without an error.
        f2.Button1.PerformClick()
        Assert.Equal("True", f2.dgvkryt.Rows(0).Cells("result").Value)
        Assert.Equal("False", f2.dgvkryt.Rows(5).Cells("result").Value)
        Assert.Equal("False", f2.dgvkryt.Rows(8).Cells("result").Value)
        parent.Close()
    End Sub
End Class
