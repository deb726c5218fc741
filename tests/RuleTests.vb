Imports sudoku16Element

''' <summary>The rules that the jobs rest on: which cells a digit reaches, and the Status digits.</summary>
Public Class RuleTests

    <Fact>
    Public Sub EveryCellReachesExactlyItsRowColumnAndBox()
        WithForm(Sub(f)
                     Dim places As Dictionary(Of sudokuElement4x4, Point) = FormHarness.Places(f)
                     Dim n As Integer = 0
                     For Each sender As sudokuElement4x4 In places.Keys
                         ' Cycles the digit through 1 to 16 across the cells, so the first cell
                         ' uses 1, the sixteenth uses 16 and the seventeenth wraps back to 1.
                         n = n Mod 16 + 1
                         RightClick(Candidate(sender, n))
                         For Each other As sudokuElement4x4 In places.Keys
                             If other IsNot sender Then
                                 Dim expected As Char() = New String("0"c, 16).ToCharArray()
                                 ' Only position n-1 may be set, and only in cells that share a
                                 ' row, column or box with the sender; every other Status must
                                 ' stay all zeros.
                                 If SharesUnit(places(sender), places(other)) Then expected(n - 1) = "1"c
                                 Assert.True(New String(expected) = other.Status, sender.Name & " digit " & n & " -> " & other.Name & ": " & other.Status)
                             End If
                         Next
                         ' The next sender's check expects every other Status back at all zeros,
                         ' so this second right-click must clear what the first one set.
                         RightClick(Candidate(sender, n))
                     Next
                 End Sub)
    End Sub

    <Fact>
    Public Sub StatusDigitsMapToColoursAndUnknownDigitsToWhite()
        WithForm(Sub(f)
                     Dim cell As sudokuElement4x4 = Cells(f)(0)
                     ' The fifth character is not a digit, so it should show white and be stored
                     ' as '0'.
                     cell.Status = "0123x00000000000"
                     Dim colours As Color() = Enumerable.Range(1, 5).Select(Function(i) Candidate(cell, i).BackColor).ToArray()
                     Assert.Equal(New Color() {Color.White, Color.Black, Color.Red, Color.Green, Color.White}, colours)
                     Assert.Equal("0123000000000000", cell.Status)
                 End Sub)
    End Sub

End Class
