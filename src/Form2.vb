Public Class Form2
    Public Sub New(ByVal bd As List(Of BirdData))
        InitializeComponent()
        dataGridView1.DataSource = bd
        ' Must follow the DataSource assignment, which creates the grid's columns.
        dataGridView1.Columns(0).Visible = False
    End Sub
End Class
