<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.dgvkryt = New System.Windows.Forms.DataGridView
        Me.result = New System.Windows.Forms.DataGridViewButtonColumn
        Me.pokaz = New System.Windows.Forms.DataGridViewButtonColumn
        Me.Button1 = New System.Windows.Forms.Button
        CType(Me.dgvkryt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvkryt
        '
        Me.dgvkryt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvkryt.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.result, Me.pokaz})
        Me.dgvkryt.Location = New System.Drawing.Point(13, 13)
        Me.dgvkryt.Name = "dgvkryt"
        Me.dgvkryt.Size = New System.Drawing.Size(598, 348)
        Me.dgvkryt.TabIndex = 0
        '
        'result
        '
        Me.result.HeaderText = "result"
        Me.result.Name = "result"
        '
        'pokaz
        '
        Me.pokaz.HeaderText = "Column1"
        Me.pokaz.Name = "pokaz"
        Me.pokaz.Text = "hello"
        Me.pokaz.UseColumnTextForButtonValue = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(13, 368)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'frm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(623, 427)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.dgvkryt)
        Me.Name = "frm2"
        Me.Text = "frm2"
        CType(Me.dgvkryt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgvkryt As System.Windows.Forms.DataGridView
    Friend WithEvents result As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents pokaz As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
