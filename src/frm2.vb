''' <summary>
''' Fills the grid dgvkryt with a nine-row "company" table when the form loads, then marks each grid
''' row's "result" cell "True" or "False" depending on whether its "no" value exceeds 3; Button1
''' reruns that marking.
''' </summary>
Public Class frm2
    Private Sub Addtext()

        For x As Integer = 0 To dgvkryt.Rows.Count - 1
            ' AndAlso skips the comparison when "no" is DBNull, so empty cells become "False";
            ' with the loaded data, rows 1 to 3 get "False" and rows 4 to 9 get "True".
            If Not IsDBNull(dgvkryt.Rows(x).Cells("no").Value) AndAlso dgvkryt.Rows(x).Cells("no").Value > 3 Then
                dgvkryt.Rows(x).Cells("result").Value = "True"
            Else
                dgvkryt.Rows(x).Cells("result").Value = "False"
            End If
        Next

    End Sub

    Private Sub frm2_Load(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) _
                                    Handles MyBase.Load

        Dim dsNowe As New DataSet
        dsNowe.Tables.Add("company")
        dsNowe.Tables("company").Columns.Add("no", GetType(System.Int32))
        dsNowe.Tables("company").Columns.Add("name", GetType(System.String))

        Dim row As DataRow

        For no As Integer = 1 To 9

            row = dsNowe.Tables("company").NewRow

            row("no") = no
            row("name") = "row " & no
            dsNowe.Tables("company").Rows.Add(row)

        Next

        dgvkryt.DataSource = dsNowe.Tables("company")

        ' Called only after binding, because Addtext reads the grid rows that the DataSource
        ' assignment creates.
        Addtext()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, _
           ByVal e As System.EventArgs) Handles Button1.Click
        Addtext()
    End Sub
End Class
