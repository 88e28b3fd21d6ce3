' Each test drives Form1 as the program shows it: Show runs Form1_Load, then the buttons are clicked.
Public Class Form1Tests

    Private Shared Function Shown(buscada As String) As Form1
        Dim F As New Form1()
        F.Show()
        ' The search text is set only after Show, so Form1_Load has already filled the first grid
        ' before any button is clicked.
        F.TBCadenaBuscada.Text = buscada
        Return F
    End Function

    ' The rows of a grid, without the new-row line, as "C0,C1,C2".
    Private Shared Function Filas(G As DataGridView) As String()
        Dim R As New List(Of String)
        For Each Fila As DataGridViewRow In G.Rows
            ' String.Join turns each cell value into text, so a cell holding Nothing appears as an
            ' empty field between the commas.
            If Not Fila.IsNewRow Then R.Add(String.Join(",", Fila.Cells(0).Value, Fila.Cells(1).Value, Fila.Cells(2).Value))
        Next
        Return R.ToArray()
    End Function

    <Fact>
    Public Sub StartFillsTheFirstGridAndLeavesTheSecondEmpty()
        Using F = Shown("")
            Assert.Equal({"bb,1,10", "bb,1,10", "aa,2,50", "bb,2,50"}, Filas(F.DataGridView1))
            Assert.Equal({"C0", "C1", "C2"}, F.DataGridView2.Columns.Cast(Of DataGridViewColumn).Select(Function(C) C.Name))
            Assert.Empty(Filas(F.DataGridView2))
        End Using
    End Sub

    <Fact>
    Public Sub Button1AddsOneSummedRowPerMatchingRow()
        Using F = Shown("bb")
            F.Button1.PerformClick()
            ' Each first-grid row whose C0 is bb gives one row, with C2 summed over first-grid
            ' rows sharing its C0 and C1: bb,1 gives 10+10=20, and bb,2 gives 50.
            Assert.Equal({"bb,1,20", "bb,1,20", "bb,2,50"}, Filas(F.DataGridView2))
            ' Clearing first lets the empty-search click show that it adds no rows.
            F.DataGridView2.Rows.Clear()
            F.TBCadenaBuscada.Text = ""
            F.Button1.PerformClick()
            Assert.Empty(Filas(F.DataGridView2))
        End Using
    End Sub

    <Fact>
    Public Sub Button2ReplacesTheSecondGrid()
        Using F = Shown("aa")
            F.Button4.PerformClick()
            F.Button2.PerformClick()
            ' The three rows from Button4 are gone, leaving only the aa,2 row with its sum of 50.
            Assert.Equal({"aa,2,50"}, Filas(F.DataGridView2))
        End Using
    End Sub

    <Fact>
    Public Sub Button3RecomputesC2FromTheFirstGrid()
        Using F = Shown("bb")
            F.Button4.PerformClick()
            ' Button3 keeps the C0 and C1 values already in the second grid and replaces each C2
            ' with the first grid's sum for that pair.
            F.Button3.PerformClick()
            Assert.Equal({"bb,1,20", "bb,1,20", "bb,2,50"}, Filas(F.DataGridView2))
            ' A key that the first grid lacks sums to nothing.
            F.DataGridView2.Item("C0", 0).Value = "zz"
            F.Button3.PerformClick()
            ' The first row's C1 stays 1, and no first-grid row matches zz,1, so its C2 becomes 0.
            Assert.Equal("zz,1,0", Filas(F.DataGridView2)(0))
        End Using
    End Sub

    <Fact>
    Public Sub Button4PutsTheInitialRowsOrClearsThem()
        Using F = Shown("cc")
            F.Button4.PerformClick()
            ' The initial rows take C0 from the search text, and their C1,C2 pairs are 1,1 then
            ' 1,2 then 2,3.
            Assert.Equal({"cc,1,1", "cc,1,2", "cc,2,3"}, Filas(F.DataGridView2))
            ' A second click on a grid that already has rows clears it instead of adding more.
            F.Button4.PerformClick()
            Assert.Empty(Filas(F.DataGridView2))
        End Using
    End Sub
End Class
