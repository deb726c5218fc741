Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports sudoku16Element
Imports WindowsApplication1

' The form and its dialogs need one STA thread each run; X11 under Mono is not shared between runs.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test on the program's own form, shown as Sub Main shows it, and drives its controls as
''' a user's mouse does: the events reach the program's handlers through the real buttons.
''' </summary>
Friend Module FormHarness

    Sub OnStaThread(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim t As New Threading.Thread(Sub()
                                          Try
                                              body()
                                          Catch ex As Exception
                                              failure = ex
                                          End Try
                                      End Sub)
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.Start()
        t.Join()
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Sub WithForm(ByVal body As Action(Of TabellaRisolutivaSudoku))
        OnStaThread(Sub()
                        Using f As New TabellaRisolutivaSudoku()
                            f.Show()
                            Application.DoEvents()
                            body(f)
                            f.Close()
                        End Using
                    End Sub)
    End Sub

    Function Cells(ByVal f As Form) As List(Of sudokuElement4x4)
        Cells = New List(Of sudokuElement4x4)
        For Each c As Control In f.Controls
            If TypeOf c Is sudokuElement4x4 Then Cells.Add(CType(c, sudokuElement4x4))
        Next
    End Function

    ''' <summary>Each cell's grid column (X) and row (Y), 0 to 15, from the order of the cells' positions.</summary>
    Function Places(ByVal f As Form) As Dictionary(Of sudokuElement4x4, Point)
        Dim xs As New SortedSet(Of Integer), ys As New SortedSet(Of Integer)
        For Each c As sudokuElement4x4 In Cells(f)
            xs.Add(c.Location.X)
            ys.Add(c.Location.Y)
        Next
        Dim cols As List(Of Integer) = xs.ToList(), rows As List(Of Integer) = ys.ToList()
        Dim found As New Dictionary(Of sudokuElement4x4, Point)
        For Each c As sudokuElement4x4 In Cells(f)
            found(c) = New Point(cols.IndexOf(c.Location.X), rows.IndexOf(c.Location.Y))
        Next
        Return found
    End Function

    Function CellAt(ByVal f As Form, ByVal row As Integer, ByVal col As Integer) As sudokuElement4x4
        Return Places(f).First(Function(p) p.Value = New Point(col, row)).Key
    End Function

    Function SharesUnit(ByVal a As Point, ByVal b As Point) As Boolean
        Return a.X = b.X OrElse a.Y = b.Y OrElse (a.X \ 4 = b.X \ 4 AndAlso a.Y \ 4 = b.Y \ 4)
    End Function

    Function Candidate(ByVal owner As Control, ByVal n As Integer) As Button
        Return CType(owner.Controls("Button" & n), Button)
    End Function

    Private Sub Raise(ByVal b As Button, ByVal method As String, ByVal which As MouseButtons)
        Dim m As MethodInfo = GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic)
        m.Invoke(b, New Object() {New MouseEventArgs(which, 1, 2, 2, 0)})
    End Sub

    Sub RightClick(ByVal b As Button)
        Raise(b, "OnMouseDown", MouseButtons.Right)
        Raise(b, "OnMouseUp", MouseButtons.Right)
    End Sub

    Sub Press(ByVal b As Button)
        Raise(b, "OnMouseDown", MouseButtons.Left)
    End Sub

    Sub Release(ByVal b As Button)
        Raise(b, "OnMouseUp", MouseButtons.Left)
    End Sub

    ''' <summary>
    ''' Clicks a button that opens a file dialog and answers that dialog as a user would: types the
    ''' path into its file name box and presses its accept button.
    ''' </summary>
    Sub ClickThroughFileDialog(ByVal opener As Button, ByVal path As String)
        Dim answered As Boolean = False
        Dim timer As New Timer() With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each dialog As Form In Application.OpenForms
                                       If dialog.Modal AndAlso dialog.AcceptButton IsNot Nothing Then
                                           For Each c As Control In dialog.Controls
                                               If TypeOf c Is ComboBox AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown Then c.Text = path
                                           Next
                                           timer.Stop()
                                           answered = True
                                           dialog.AcceptButton.PerformClick()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        opener.PerformClick()
        timer.Dispose()
        Assert.True(answered, "no file dialog opened")
    End Sub

End Module
