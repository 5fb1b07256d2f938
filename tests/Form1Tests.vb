''' <summary>
''' Drives the main window as a user would, and finds the windows it opens.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly main As New Form1()

    Public Sub New()
        main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the open forms first, since closing a form while enumerating
        ' Application.OpenForms would change that collection.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
    End Sub

    Private Shared Function Find(ByVal f As Form, ByVal name As String) As Control
        ' Searches nested controls as well; Single throws unless exactly one control has the name,
        ' so a missing or duplicated control fails the test.
        Return f.Controls.Find(name, True).Single()
    End Function

    Private Sub Click(ByVal f As Form, ByVal name As String)
        CType(Find(f, name), Button).PerformClick()
    End Sub

    Private Sub Add(ByVal name As String)
        Find(main, "txtBirdName").Text = name
        Click(main, "btnAdd")
    End Sub

    <Fact>
    Public Sub AddSkipsAnEmptyBoxAndListShowsTheBirdsInOrderWithoutTheirId()
        Add("Robin")
        Add("")
        Add("Wren")
        ' Each successful add clears the box, and the empty add leaves it empty.
        Assert.Equal("", Find(main, "txtBirdName").Text)
        Click(main, "btnList")
        Dim grid As DataGridView = Find(Application.OpenForms.OfType(Of Form2)().Single(), "dataGridView1")
        ' Column 0, the Id, must be hidden.
        Assert.False(grid.Columns(0).Visible)
        Assert.Equal({"Robin", "Wren"}, grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("BirdName").Value))
    End Sub

    <Fact>
    Public Sub FindHandsTheSelectedNameBackOnlyWhenOneIsSelected()
        Add("Robin")
        Add("Wren")
        Find(main, "txtBirdName").Text = "Owl"
        Click(main, "btnFind")
        Dim f3 As Form3 = Application.OpenForms.OfType(Of Form3)().Single()
        Click(f3, "btnFind")
        ' With nothing selected, the Find click leaves the typed name in place.
        Assert.Equal("Owl", Find(main, "txtBirdName").Text)
        CType(Find(f3, "listBox1"), ListBox).SelectedIndex = 1
        Click(f3, "btnFind")
        ' Index 1 is Wren, the second bird added.
        Assert.Equal("Wren", Find(main, "txtBirdName").Text)
    End Sub
End Class
