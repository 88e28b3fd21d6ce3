''' <summary>
''' Fills a source grid with sample rows and writes per-key totals into a second grid. Button1 sums
''' C2 over source rows sharing a searched C0 and each found C1, Button2 clears and reruns it,
''' Button3 refreshes totals of existing result rows, and Button4 toggles test rows.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        DataGridView1.Columns.Add("C0", "C0")
        DataGridView1.Columns.Add("C1", "C1")
        DataGridView1.Columns.Add("C2", "C2")

        DataGridView1.Rows.Add("bb", "1", "10")
        DataGridView1.Rows.Add("bb", "1", "10")
        DataGridView1.Rows.Add("aa", "2", "50")
        DataGridView1.Rows.Add("bb", "2", "50")

        DataGridView2.Columns.Add("C0", "C0")
        DataGridView2.Columns.Add("C1", "C1")
        DataGridView2.Columns.Add("C2", "C2")
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim T As String
        Dim J As Integer
        Dim S As Integer
        Dim Resultado As Integer

        T = TBCadenaBuscada.Text

        ' Stops one short of the last row. Each matching row adds its own result row, so repeated
        ' keys repeat: searching "bb" gives (bb,1,20) twice, then (bb,2,50).
        For I = 0 To DataGridView1.Rows.Count - 2
            Resultado = 0
            J = DataGridView1.Item("C1", I).Value

            If T = DataGridView1.Item("C0", I).Value Then

                ' Rescans the whole source grid so the total covers every row with this C0 and C1.
                For S = 0 To DataGridView1.Rows.Count - 2
                    If (DataGridView1.Item("C0", S).Value = T) And (DataGridView1.Item("C1", S).Value = J) Then
                        Resultado += DataGridView1.Item("C2", S).Value
                    Else

                    End If
                Next

                DataGridView2.Rows.Add(T, J, Resultado)
            End If
        Next
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        DataGridView2.Rows.Clear()
        ' Clearing first keeps earlier results from piling up with the rerun's rows.
        Button1_Click(Me, Nothing)
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Dim T As String
        Dim J As Integer
        Dim S As Integer
        Dim Resultado As Integer

        T = TBCadenaBuscada.Text

        For I = 0 To DataGridView2.Rows.Count - 2
            T = DataGridView2.Item("C0", I).Value
            J = DataGridView2.Item("C1", I).Value
            Resultado = 0

            For S = 0 To DataGridView1.Rows.Count - 2
                If (DataGridView1.Item("C0", S).Value = T) And (DataGridView1.Item("C1", S).Value = J) Then
                    Resultado += DataGridView1.Item("C2", S).Value
                Else

                End If

                ' Written on every inner pass, so after the loop the cell holds the complete
                ' total.
                DataGridView2.Item("C2", I).Value = Resultado
            Next
        Next

    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        ' Clears when more than one row is present; otherwise adds three rows keyed by the typed
        ' text.
        If DataGridView2.Rows.Count > 1 Then
            DataGridView2.Rows.Clear()
        Else
            DataGridView2.Rows.Add(TBCadenaBuscada.Text, "1", "1")
            DataGridView2.Rows.Add(TBCadenaBuscada.Text, "1", "2")
            DataGridView2.Rows.Add(TBCadenaBuscada.Text, "2", "3")
        End If
    End Sub
End Class
