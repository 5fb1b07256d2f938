''' <summary>
''' Collects bird names typed into txtBirdName into a list and opens windows over that list. Form2
''' and Form3 are each handed bd when created. A name raised by Form3's BirdNameUpdated event is
''' written back into the text box.
''' </summary>
Public Class Form1
    Private bd As New List(Of BirdData)
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' With the box empty, no bird is added.
        If txtBirdName.Text = "" Then
            Return
        End If
        ' The Id is one more than the current count, so with two birds stored the next bird gets
        ' Id 3.
        bd.Add(New BirdData(bd.Count + 1, txtBirdName.Text))
        txtBirdName.Clear()
    End Sub
    Private Sub btnList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnList.Click
        Dim f As New Form2(bd)
        f.Show()
    End Sub
    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        Dim f As New Form3(bd)
        ' The handler is attached before Show, so a name handed back from this window reaches the
        ' box; each Find click opens a new window.
        AddHandler f.BirdNameUpdated, AddressOf Form3_BirdNameUpdated
        f.Show()
    End Sub
    Private Sub Form3_BirdNameUpdated(ByVal sender As Object, ByVal e As BirdNameUpdateEventArgs)
        txtBirdName.Text = e.BirdName
    End Sub
End Class
