Public Class Form1

    Private Sub btnFill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFill.Click

        Dim x As Integer ' outer loop counter
        Dim y As Integer ' inner loop counter
        Dim n As Integer 'stores the answer of each inner loop
        Dim ln As ListViewItem


        ListView1.Items.Clear() ' a new fill replaces the rows of the last one

        For x = 1 To 4
            ln = New ListViewItem
            ln.Text = x
            ListView1.Items.Add(ln)

            For y = 1 To 4
                'calculate the product
                n = x * y
                ln.SubItems.Add(n)
            Next

        Next

    End Sub

    Private Sub btnSum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSum.Click

        Dim x As Integer ' outer loop counter
        Dim y As Integer ' inner loop counter
        Dim sum As Integer


        For x = 0 To ListView1.Items.Count - 1

            ' SubItems(0) is the row's own Text, so row numbers are summed too: one fill totals
            ' 100 + 10 = 110.
            For y = 0 To ListView1.Items.Item(x).SubItems.Count - 1

                ' The cell text is converted to Integer implicitly.
                sum += ListView1.Items.Item(x).SubItems(y).Text

            Next y   'increment the inner loop

        Next x


        MsgBox("Sum of values = " & sum.ToString)

    End Sub

End Class
