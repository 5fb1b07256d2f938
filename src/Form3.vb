''' <summary>
''' Lists the name of each given bird record, in list order, and when Find is clicked raises
''' BirdNameUpdated carrying the selected name to subscribers; with no name selected the click does
''' nothing.
''' </summary>
Public Class Form3
    Public Delegate Sub BirdNameUpdateHandler(ByVal sender As Object, ByVal e As BirdNameUpdateEventArgs)
    Public Event BirdNameUpdated As BirdNameUpdateHandler
    Public Sub New(ByVal bd As List(Of BirdData))
        InitializeComponent()
        For Each b As BirdData In bd
            listBox1.Items.Add(b.BirdName)
        Next
    End Sub
    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        If listBox1.SelectedItem Is Nothing Then
            Return
        End If
        Dim be As New BirdNameUpdateEventArgs(listBox1.SelectedItem.ToString())
        RaiseEvent BirdNameUpdated(Me, be)
    End Sub
End Class
