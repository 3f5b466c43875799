' Windows Forms under Mono wants one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The window's jobs, clicked in a shown Form1 as a user would.
Public Class Form1Tests

    ''' <summary>
    ''' Only the form's own Controls collection is searched by name, so the button must sit directly
    ''' on the form and not inside a container.
    ''' </summary>
    Private Shared Sub Click(form As Form1, button As String)
        CType(form.Controls(button), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Each row becomes its cell texts joined by commas, so the row for 2 reads "2,2,4,6,8".
    ''' </summary>
    Private Shared Function Rows(form As Form1) As String()
        Dim listView = CType(form.Controls("ListView1"), ListView)
        Return listView.Items.Cast(Of ListViewItem)().Select(
            Function(row) String.Join(",", row.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(cell) cell.Text))).ToArray()
    End Function

    ' Clicks the button and returns the text of the modal message box that it shows, closing
    ' the box. Mono's message box is a form that keeps its text in a private field.
    Private Shared Function MessageAfterClick(form As Form1, button As String) As String
        Dim text As String = Nothing
        ' The message box is modal, so Click blocks inside its message loop. This UI timer still
        ' ticks there every 50 ms until the box appears. If no box ever shows, text stays Nothing.
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(open) open.GetType().Name = "MessageBoxForm")
                    If box Is Nothing Then Return
                    ' Stopping first keeps a later tick from reading the box again while it
                    ' closes.
                    timer.Stop()
                    text = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                    box.Close()
                End Sub
            timer.Start()
            Click(form, button)
        End Using
        Return text
    End Function

    <Fact>
    Public Sub FillAddsTheRowsOneToFourWithTheirProducts()
        Using form As New Form1
            Dim oneToFour = {"1,1,2,3,4", "2,2,4,6,8", "3,3,6,9,12", "4,4,8,12,16"}
            form.Show()
            Click(form, "btnFill")
            Assert.Equal(oneToFour, Rows(form))

            ' A second fill must give the same four rows, not add another four.
            Click(form, "btnFill")
            Assert.Equal(oneToFour, Rows(form))
        End Using
    End Sub

    <Fact>
    Public Sub SumShowsTheTotalOfEveryCell()
        Using form As New Form1
            form.Show()
            Assert.Equal("Sum of values = 0", MessageAfterClick(form, "btnSum"))

            Click(form, "btnFill")
            ' Every cell counts, including the first column: the rows sum to 11, 22, 33 and 44,
            ' which makes 110.
            Assert.Equal("Sum of values = 110", MessageAfterClick(form, "btnSum"))
        End Using
    End Sub

    <Fact>
    Public Sub ProgramStartOpensForm1AndEndsWhenItCloses()
        Dim opened As Form = Nothing
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    timer.Stop()
                    opened = Application.OpenForms.Cast(Of Form)().FirstOrDefault()
                    opened?.Close()
                End Sub
            timer.Start()
            ' The program's entry point blocks in its message loop until the first open form
            ' closes, which the timer does.
            GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        End Using
        Assert.IsType(Of Form1)(opened)
        Assert.Equal("Nested Loops With ListView", opened.Text)
    End Sub

End Class
