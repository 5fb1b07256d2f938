Public Class Form2
    Public Sub New(ByVal bd As List(Of BirdData))
        InitializeComponent()
        dataGridView1.DataSource = bd
    End Sub
    ' Each binding creates the grid's columns anew (Mono binds again when the form is shown), so hide the first after every one.
    Private Sub dataGridView1_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dataGridView1.DataBindingComplete
        dataGridView1.Columns(0).Visible = False
    End Sub
End Class
