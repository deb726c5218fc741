Imports System.IO
Imports sudoku16Element
Imports WindowsApplication1

''' <summary>One test for each job of the program, through its own form as Sub Main opens it.</summary>
Public Class JobTests

    <Fact>
    Public Sub MainOpensTheWindowWithGridBarLinkAndButtons()
        ' Main runs its own message loop and returns only when its form closes, so the Idle
        ' handler does the inspecting: once the form is idle it records the controls and closes
        ' the form, which lets Main return and the asserts below run.
        OnStaThread(Sub()
                        Dim seen As TabellaRisolutivaSudoku = Nothing
                        Dim cells As Integer, cols As New HashSet(Of Integer), rows As New HashSet(Of Integer)
                        Dim digits As New List(Of String)
                        Dim texts As New List(Of String)
                        Dim onIdle As EventHandler = Nothing
                        onIdle = Sub()
                                     ' The handler removes itself first so that later idle events,
                                     ' after the form has closed, do not run it again.
                                     RemoveHandler Application.Idle, onIdle
                                     seen = CType(Application.OpenForms(0), TabellaRisolutivaSudoku)
                                     ' The grid is checked by counting distinct X and Y positions:
                                     ' 256 cells over 16 columns and 16 rows means a 16 by 16
                                     ' layout. Every other visible control adds its Text, and the
                                     ' list is sorted so control order does not matter.
                                     For Each c As Control In seen.Controls
                                         If TypeOf c Is sudokuElement4x4 Then
                                             cells += 1
                                             cols.Add(c.Location.X)
                                             rows.Add(c.Location.Y)
                                         ElseIf TypeOf c Is sudokuElement1x16 Then
                                             For n As Integer = 1 To 16
                                                 ' Candidate finds buttons by the name "Button" & n,
                                                 ' so digits holds the texts of Button1 to Button16
                                                 ' in order.
                                                 digits.Add(Candidate(c, n).Text)
                                             Next
                                         ElseIf c.Visible Then
                                             texts.Add(c.Text)
                                         End If
                                     Next
                                     seen.Close()
                                 End Sub
                        AddHandler Application.Idle, onIdle
                        TabellaRisolutivaSudoku.Main()
                        Assert.NotNull(seen)
                        Assert.Equal(256, cells)
                        Assert.Equal(16, cols.Count)
                        Assert.Equal(16, rows.Count)
                        Assert.Equal(Enumerable.Range(1, 16).Select(Function(n) n.ToString()), digits)
                        texts.Sort()
                        Assert.Equal(New String() {"&Load", "&Save", "sudoku.obmelor.it"}, texts)
                    End Sub)
    End Sub

    <Fact>
    Public Sub LeftClickCyclesWhiteBlackRedWhite_AndGreenGoesWhite()
        WithForm(Sub(f)
                     Dim b As Button = Candidate(Cells(f)(0), 5)
                     Dim seen As New List(Of Color)
                     For i As Integer = 1 To 3
                         ' Each click follows ButtonX_Click: White becomes Black, Black becomes
                         ' Red, and Red falls through to White.
                         b.PerformClick()
                         seen.Add(b.BackColor)
                     Next
                     Assert.Equal(New Color() {Color.Black, Color.Red, Color.White}, seen.ToArray())
                     ' Green is neither White nor Black, so one click sends it straight to White.
                     b.BackColor = Color.Green
                     b.PerformClick()
                     Assert.Equal(Color.White, b.BackColor)
                 End Sub)
    End Sub

    <Fact>
    Public Sub RightClickSetsTheDigitAndBlacksItInRowColumnAndBox()
        WithForm(Sub(f)
                     ' CellAt takes the row first. Cell (5,6) is in box row 5\4 = 1 and box column
                     ' 6\4 = 1. (5,15) shares its row, (0,6) its column, and (7,4) its box. (8,7)
                     ' shares none of them, since 8\4 = 2.
                     Dim cell As sudokuElement4x4 = CellAt(f, 5, 6)
                     RightClick(Candidate(cell, 7))
                     ' Button7 is the only Red button, and the rest of the cell's buttons are
                     ' Black, as ButtonX_MouseUp paints them.
                     Assert.Equal("1111112111111111", cell.Status)
                     Assert.Equal(Color.Black, Candidate(CellAt(f, 5, 15), 7).BackColor)
                     Assert.Equal(Color.Black, Candidate(CellAt(f, 0, 6), 7).BackColor)
                     Assert.Equal(Color.Black, Candidate(CellAt(f, 7, 4), 7).BackColor)
                     Assert.Equal(Color.White, Candidate(CellAt(f, 8, 7), 7).BackColor)
                     Assert.Equal(Color.White, Candidate(CellAt(f, 0, 6), 8).BackColor)
                     ' A second right-click on the now Red digit takes the Red branch and clears
                     ' the digit before the scrolled part of the test.
                     RightClick(Candidate(cell, 7))
                     ' A window too small for the grid scrolls, and the digit still reaches its own box.
                     f.ClientSize = New Size(866, 600)
                     ' Scrolling shifts every Location by the same amount, so their sorted order,
                     ' and with it the row and column found by CellAt, stays the same.
                     f.AutoScrollPosition = New Point(0, 300)
                     Application.DoEvents()
                     RightClick(Candidate(CellAt(f, 4, 0), 1))
                     Assert.Equal(Color.Black, Candidate(CellAt(f, 7, 3), 1).BackColor)
                     ' (3,3) lies in box row 0, while (4,0) lies in box row 1 and column 0, so
                     ' (3,3) shares no unit with it and stays White.
                     Assert.Equal(Color.White, Candidate(CellAt(f, 3, 3), 1).BackColor)
                 End Sub)
    End Sub

    <Fact>
    Public Sub RightClickOnTheRedDigitClearsCellAndPeers()
        WithForm(Sub(f)
                     Dim cell As sudokuElement4x4 = CellAt(f, 12, 3)
                     RightClick(Candidate(cell, 16))
                     ' The first click makes 16 Red and blacks its peers. The second click on the
                     ' Red button must bring every cell back to all White.
                     RightClick(Candidate(cell, 16))
                     For Each c As sudokuElement4x4 In Cells(f)
                         Assert.Equal(New String("0"c, 16), c.Status)
                     Next
                 End Sub)
    End Sub

    <Fact>
    Public Sub HoldingADigitOnTheBarShowsOnlyThatDigitUntilReleased()
        WithForm(Sub(f)
                     RightClick(Candidate(CellAt(f, 0, 0), 3))
                     Dim before As List(Of String) = Cells(f).Select(Function(c) c.Status).ToList()
                     Dim bar As sudokuElement1x16 = f.Controls.OfType(Of sudokuElement1x16)().Single()
                     Press(Candidate(bar, 3))
                     Dim i As Integer = 0
                     For Each c As sudokuElement4x4 In Cells(f)
                         ' before(i)(2) is Button3's digit. ShowOnly(3) turns Button3 Green only
                         ' where it was White ("0"), and every other button turns Black.
                         Dim third As String = If(before(i)(2) = "0"c, "3", "1")
                         Assert.Equal("11" & third & New String("1"c, 13), c.Status)
                         i += 1
                     Next
                     ' Releasing the bar button must restore every cell exactly, through the
                     ' snapshot that ShowOnly took.
                     Release(Candidate(bar, 3))
                     Assert.Equal(before, Cells(f).Select(Function(c) c.Status).ToList())
                 End Sub)
    End Sub

    <Fact>
    Public Sub SaveWritesOneNameStatusLinePerCell()
        ' A new GUID for each run keeps the file names apart. File.Delete runs only if WithForm
        ' finished without throwing.
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".sdk")
        WithForm(Sub(f)
                     Dim cell As sudokuElement4x4 = CellAt(f, 2, 2)
                     RightClick(Candidate(cell, 1))
                     ClickThroughFileDialog(CType(f.Controls("B_save"), Button), path)
                     Dim lines As String() = File.ReadAllLines(path)
                     Assert.Equal(256, lines.Length)
                     Assert.All(lines, Sub(l) Assert.Matches("^SudokuElement4x4\d+:[0-3]{16}$", l))
                     ' Digit 1 right-clicked in cell (2,2) makes Button1 Red and the rest Black.
                     Assert.Contains(cell.Name & ":2111111111111111", lines)
                 End Sub)
        File.Delete(path)
    End Sub

    <Fact>
    Public Sub LoadSetsNamedCellsAndSkipsBadLines()
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".sdk")
        ' Two valid lines, one without a colon and one with an unknown name. Only the two named
        ' cells change, so 256 - 2 = 254 cells stay all White.
        File.WriteAllLines(path, New String() {
            "SudokuElement4x47:0123012301230123",
            "no colon on this line",
            "NoSuchCell:1111111111111111",
            "SudokuElement4x4200:2111111111111111"})
        WithForm(Sub(f)
                     ClickThroughFileDialog(CType(f.Controls("B_load"), Button), path)
                     Assert.Equal("0123012301230123", CType(f.Controls("SudokuElement4x47"), sudokuElement4x4).Status)
                     Assert.Equal("2111111111111111", CType(f.Controls("SudokuElement4x4200"), sudokuElement4x4).Status)
                     Assert.Equal(254, Cells(f).Where(Function(c) c.Status = New String("0"c, 16)).Count())
                 End Sub)
        File.Delete(path)
    End Sub

    <Fact>
    Public Sub ShowNAndHideNActOnlyWhereTheSnapshotWasWhite()
        WithForm(Sub(f)
                     Dim cell As sudokuElement4x4 = Cells(f)(0)
                     ' Trace: Button1 is Black, Button2 Red and the rest White. ShowOnly(3) turns
                     ' Button3 Green and all others Black. ShowN(1) does nothing because the
                     ' snapshot of Button1 is Black. ShowN(4) turns Button4 Green. HideN(3) turns
                     ' Button3 Black. The result is "1113" followed by twelve "1"s.
                     cell.Status = "1200000000000000"
                     cell.ShowOnly(3)
                     cell.ShowN(1)
                     cell.ShowN(4)
                     cell.HideN(3)
                     Assert.Equal("1113" & New String("1"c, 12), cell.Status)
                 End Sub)
    End Sub

End Class
