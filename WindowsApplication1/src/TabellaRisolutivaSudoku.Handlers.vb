' Handles the events of a form whose sudoku grid is made of sudokuElement4x4 cell controls, plus
' one SudokuElement1x161 control used as a number picker. Holding a number on the picker makes
' every cell show only that number, and releasing it refreshes them all. A cell's Magic event
' pushes its number to each other cell that shares its row, column or box, found by comparing
' control positions. Save writes one "Name:Status" line per cell, and Load reads lines of that
' form back, matching cells by control name, so the two must keep the same format. Every cell
' lookup walks Me.Controls rather than holding stored references.
Imports System.IO
Imports sudoku16Element

Partial Public Class TabellaRisolutivaSudoku
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form loads and clears entries 1 to 16 of evidenziatore; the loop starts
    ''' at 1, so any slot 0 is left as it was.
    ''' </summary>
    Private Sub TabellaRisolutivaSudoku_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For I As Integer = 1 To 16
            evidenziatore(I) = False
        Next
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The address is cut from the label using the clicked link's start and length, so only the
        ' linked part of the text is used, not the whole label.
        Dim target As String = LinkLabel1.Text.Substring(e.Link.Start, e.Link.Length)
        Dim completeUrl As String = "http://" & target
        ' Starting a URL hands it to the shell, which opens it in the system's default handler.
        System.Diagnostics.Process.Start(completeUrl)
    End Sub

    ''' <summary>
    ''' Raised while a number is held on SudokuElement1x161. Together with ReleasedN it forms a
    ''' press/release pair, so each ShowOnly pass here is later undone by the RefreshAll pass.
    ''' </summary>
    Private Sub SudokuElement1x161_PressedN(ByVal sender As Object, ByVal e As sudoku16Element.PressedEventArgs) Handles SudokuElement1x161.PressedN
        Try
            For Each cont As Control In Me.Controls
                ' Cells are picked by name prefix before the CType. If any cast or call throws,
                ' the Catch ends the whole pass without a message, and the remaining cells keep
                ' their previous display.
                If cont.Name.StartsWith("SudokuElement4x4") Then
                    Dim elem4x4 As sudokuElement4x4 = CType(cont, sudokuElement4x4)
                    elem4x4.ShowOnly(e.n)
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs when the picker is released and calls RefreshAll on every cell, restoring what the
    ''' ShowOnly pass of PressedN changed.
    ''' </summary>
    Private Sub SudokuElement1x161_ReleasedN(ByVal sender As Object, ByVal e As sudoku16Element.PressedEventArgs) Handles SudokuElement1x161.ReleasedN
        Try
            For Each cont As Control In Me.Controls
                If cont.Name.StartsWith("SudokuElement4x4") Then
                    Dim elem4x4 As sudokuElement4x4 = CType(cont, sudokuElement4x4)
                    elem4x4.RefreshAll()
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' One handler serves all 256 cells. The sender is the cell that raised Magic, and e.n and e.c
    ''' carry the number and the colour code that are passed on to its peers.
    ''' </summary>
    Private Sub SudokuElement4x4_Magic(ByVal sender As Object, ByVal e As MagicEventArgs) Handles _
        SudokuElement4x42.Magic, SudokuElement4x43.Magic, SudokuElement4x44.Magic, SudokuElement4x45.Magic, SudokuElement4x46.Magic, SudokuElement4x47.Magic, SudokuElement4x48.Magic, SudokuElement4x49.Magic, SudokuElement4x41.Magic, _
        SudokuElement4x410.Magic, SudokuElement4x411.Magic, SudokuElement4x412.Magic, SudokuElement4x413.Magic, SudokuElement4x414.Magic, SudokuElement4x415.Magic, SudokuElement4x416.Magic, SudokuElement4x417.Magic, SudokuElement4x418.Magic, SudokuElement4x419.Magic, _
        SudokuElement4x420.Magic, SudokuElement4x421.Magic, SudokuElement4x422.Magic, SudokuElement4x423.Magic, SudokuElement4x424.Magic, SudokuElement4x425.Magic, SudokuElement4x426.Magic, SudokuElement4x427.Magic, SudokuElement4x428.Magic, SudokuElement4x429.Magic, _
        SudokuElement4x430.Magic, SudokuElement4x431.Magic, SudokuElement4x432.Magic, SudokuElement4x433.Magic, SudokuElement4x434.Magic, SudokuElement4x435.Magic, SudokuElement4x436.Magic, SudokuElement4x437.Magic, SudokuElement4x438.Magic, SudokuElement4x439.Magic, _
        SudokuElement4x440.Magic, SudokuElement4x441.Magic, SudokuElement4x442.Magic, SudokuElement4x443.Magic, SudokuElement4x444.Magic, SudokuElement4x445.Magic, SudokuElement4x446.Magic, SudokuElement4x447.Magic, SudokuElement4x448.Magic, SudokuElement4x449.Magic, _
        SudokuElement4x450.Magic, SudokuElement4x451.Magic, SudokuElement4x452.Magic, SudokuElement4x453.Magic, SudokuElement4x454.Magic, SudokuElement4x455.Magic, SudokuElement4x456.Magic, SudokuElement4x457.Magic, SudokuElement4x458.Magic, SudokuElement4x459.Magic, _
        SudokuElement4x460.Magic, SudokuElement4x461.Magic, SudokuElement4x462.Magic, SudokuElement4x463.Magic, SudokuElement4x464.Magic, SudokuElement4x465.Magic, SudokuElement4x466.Magic, SudokuElement4x467.Magic, SudokuElement4x468.Magic, SudokuElement4x469.Magic, _
        SudokuElement4x470.Magic, SudokuElement4x471.Magic, SudokuElement4x472.Magic, SudokuElement4x473.Magic, SudokuElement4x474.Magic, SudokuElement4x475.Magic, SudokuElement4x476.Magic, SudokuElement4x477.Magic, SudokuElement4x478.Magic, SudokuElement4x479.Magic, _
        SudokuElement4x480.Magic, SudokuElement4x481.Magic, SudokuElement4x482.Magic, SudokuElement4x483.Magic, SudokuElement4x484.Magic, SudokuElement4x485.Magic, SudokuElement4x486.Magic, SudokuElement4x487.Magic, SudokuElement4x488.Magic, SudokuElement4x489.Magic, _
        SudokuElement4x490.Magic, SudokuElement4x491.Magic, SudokuElement4x492.Magic, SudokuElement4x493.Magic, SudokuElement4x494.Magic, SudokuElement4x495.Magic, SudokuElement4x496.Magic, SudokuElement4x497.Magic, SudokuElement4x498.Magic, SudokuElement4x499.Magic, _
        SudokuElement4x4100.Magic, SudokuElement4x4101.Magic, SudokuElement4x4102.Magic, SudokuElement4x4103.Magic, SudokuElement4x4104.Magic, SudokuElement4x4105.Magic, SudokuElement4x4106.Magic, SudokuElement4x4107.Magic, SudokuElement4x4108.Magic, SudokuElement4x4109.Magic, _
        SudokuElement4x4110.Magic, SudokuElement4x4111.Magic, SudokuElement4x4112.Magic, SudokuElement4x4113.Magic, SudokuElement4x4114.Magic, SudokuElement4x4115.Magic, SudokuElement4x4116.Magic, SudokuElement4x4117.Magic, SudokuElement4x4118.Magic, SudokuElement4x4119.Magic, _
        SudokuElement4x4120.Magic, SudokuElement4x4121.Magic, SudokuElement4x4122.Magic, SudokuElement4x4123.Magic, SudokuElement4x4124.Magic, SudokuElement4x4125.Magic, SudokuElement4x4126.Magic, SudokuElement4x4127.Magic, SudokuElement4x4128.Magic, SudokuElement4x4129.Magic, _
        SudokuElement4x4130.Magic, SudokuElement4x4131.Magic, SudokuElement4x4132.Magic, SudokuElement4x4133.Magic, SudokuElement4x4134.Magic, SudokuElement4x4135.Magic, SudokuElement4x4136.Magic, SudokuElement4x4137.Magic, SudokuElement4x4138.Magic, SudokuElement4x4139.Magic, _
        SudokuElement4x4140.Magic, SudokuElement4x4141.Magic, SudokuElement4x4142.Magic, SudokuElement4x4143.Magic, SudokuElement4x4144.Magic, SudokuElement4x4145.Magic, SudokuElement4x4146.Magic, SudokuElement4x4147.Magic, SudokuElement4x4148.Magic, SudokuElement4x4149.Magic, _
        SudokuElement4x4150.Magic, SudokuElement4x4151.Magic, SudokuElement4x4152.Magic, SudokuElement4x4153.Magic, SudokuElement4x4154.Magic, SudokuElement4x4155.Magic, SudokuElement4x4156.Magic, SudokuElement4x4157.Magic, SudokuElement4x4158.Magic, SudokuElement4x4159.Magic, _
        SudokuElement4x4160.Magic, SudokuElement4x4161.Magic, SudokuElement4x4162.Magic, SudokuElement4x4163.Magic, SudokuElement4x4164.Magic, SudokuElement4x4165.Magic, SudokuElement4x4166.Magic, SudokuElement4x4167.Magic, SudokuElement4x4168.Magic, SudokuElement4x4169.Magic, _
        SudokuElement4x4170.Magic, SudokuElement4x4171.Magic, SudokuElement4x4172.Magic, SudokuElement4x4173.Magic, SudokuElement4x4174.Magic, SudokuElement4x4175.Magic, SudokuElement4x4176.Magic, SudokuElement4x4177.Magic, SudokuElement4x4178.Magic, SudokuElement4x4179.Magic, _
        SudokuElement4x4180.Magic, SudokuElement4x4181.Magic, SudokuElement4x4182.Magic, SudokuElement4x4183.Magic, SudokuElement4x4184.Magic, SudokuElement4x4185.Magic, SudokuElement4x4186.Magic, SudokuElement4x4187.Magic, SudokuElement4x4188.Magic, SudokuElement4x4189.Magic, _
        SudokuElement4x4190.Magic, SudokuElement4x4191.Magic, SudokuElement4x4192.Magic, SudokuElement4x4193.Magic, SudokuElement4x4194.Magic, SudokuElement4x4195.Magic, SudokuElement4x4196.Magic, SudokuElement4x4197.Magic, SudokuElement4x4198.Magic, SudokuElement4x4199.Magic, _
        SudokuElement4x4200.Magic, SudokuElement4x4201.Magic, SudokuElement4x4202.Magic, SudokuElement4x4203.Magic, SudokuElement4x4204.Magic, SudokuElement4x4205.Magic, SudokuElement4x4206.Magic, SudokuElement4x4207.Magic, SudokuElement4x4208.Magic, SudokuElement4x4209.Magic, _
        SudokuElement4x4210.Magic, SudokuElement4x4211.Magic, SudokuElement4x4212.Magic, SudokuElement4x4213.Magic, SudokuElement4x4214.Magic, SudokuElement4x4215.Magic, SudokuElement4x4216.Magic, SudokuElement4x4217.Magic, SudokuElement4x4218.Magic, SudokuElement4x4219.Magic, _
        SudokuElement4x4220.Magic, SudokuElement4x4221.Magic, SudokuElement4x4222.Magic, SudokuElement4x4223.Magic, SudokuElement4x4224.Magic, SudokuElement4x4225.Magic, SudokuElement4x4226.Magic, SudokuElement4x4227.Magic, SudokuElement4x4228.Magic, SudokuElement4x4229.Magic, _
        SudokuElement4x4230.Magic, SudokuElement4x4231.Magic, SudokuElement4x4232.Magic, SudokuElement4x4233.Magic, SudokuElement4x4234.Magic, SudokuElement4x4235.Magic, SudokuElement4x4236.Magic, SudokuElement4x4237.Magic, SudokuElement4x4238.Magic, SudokuElement4x4239.Magic, _
        SudokuElement4x4240.Magic, SudokuElement4x4241.Magic, SudokuElement4x4242.Magic, SudokuElement4x4243.Magic, SudokuElement4x4244.Magic, SudokuElement4x4245.Magic, SudokuElement4x4246.Magic, SudokuElement4x4247.Magic, SudokuElement4x4248.Magic, SudokuElement4x4249.Magic, _
        SudokuElement4x4250.Magic, SudokuElement4x4251.Magic, SudokuElement4x4252.Magic, SudokuElement4x4253.Magic, SudokuElement4x4254.Magic, SudokuElement4x4255.Magic, SudokuElement4x4256.Magic
        Dim e1 As sudokuElement4x4 = CType(sender, sudokuElement4x4)
        ' Scrolling the form moves every cell by AutoScrollPosition, so the places below are the
        ' unscrolled ones that the bands are measured in.
        Dim scrolled As New Size(AutoScrollPosition)
        ' pos1 is used only by the box test. The row and column tests below use the raw Location,
        ' because scrolling shifts both cells by the same amount.
        Dim pos1 As Point = e1.Location - scrolled
        For Each cont As Control In Me.Controls
            ' Here cells are chosen by type rather than by name, so any other control is skipped
            ' without a cast.
            If TypeOf cont Is sudokuElement4x4 Then
                Dim e2 As sudokuElement4x4 = CType(cont, sudokuElement4x4)
                Dim pos2 As Point = e2.Location - scrolled
                Dim flag As Boolean = False
                ' The sender itself is skipped, so it never receives its own number.
                If Not e2.Name = e1.Name Then
                    ' Equal X means the cells share a column, and equal Y means they share a row.
                    ' This exact comparison depends on the cells of a line sitting at identical
                    ' coordinates.
                    If e2.Location.X = e1.Location.X Then flag = True
                    If e2.Location.Y = e1.Location.Y Then flag = True
                    ' The box test splits unscrolled coordinates into four bands on each axis,
                    ' with boundaries at 224, 440 and 656. Two cells share a box when they fall in
                    ' the same Y band and the same X band. Example: a sender at (230, 100) and a
                    ' peer at (300, 50) are both in the first Y band and in the 224–440 X band, so
                    ' flag becomes True.
                    If pos2.Y < 224 Then
                        If pos1.Y < 224 Then
                            If pos2.X < 224 Then
                                If pos1.X < 224 Then flag = True
                            ElseIf pos2.X < 440 Then
                                If pos1.X >= 224 And pos1.X < 440 Then flag = True
                            ElseIf pos2.X < 656 Then
                                If pos1.X >= 440 And pos1.X < 656 Then flag = True
                            ElseIf pos1.X >= 656 Then
                                flag = True
                            End If
                        End If
                    ElseIf pos2.Y < 440 Then
                        If pos1.Y >= 224 And pos1.Y < 440 Then
                            If pos2.X < 224 Then
                                If pos1.X < 224 Then flag = True
                            ElseIf pos2.X < 440 Then
                                If pos1.X >= 224 And pos1.X < 440 Then flag = True
                            ElseIf pos2.X < 656 Then
                                If pos1.X >= 440 And pos1.X < 656 Then flag = True
                            ElseIf pos1.X >= 656 Then
                                flag = True
                            End If
                        End If
                    ElseIf pos2.Y < 656 Then
                        If pos1.Y >= 440 And pos1.Y < 656 Then
                            If pos2.X < 224 Then
                                If pos1.X < 224 Then flag = True
                            ElseIf pos2.X < 440 Then
                                If pos1.X >= 224 And pos1.X < 440 Then flag = True
                            ElseIf pos2.X < 656 Then
                                If pos1.X >= 440 And pos1.X < 656 Then flag = True
                            ElseIf pos1.X >= 656 Then
                                flag = True
                            End If
                        End If
                    ElseIf pos1.Y >= 656 Then
                        If pos2.X < 224 Then
                            If pos1.X < 224 Then flag = True
                        ElseIf pos2.X < 440 Then
                            If pos1.X >= 224 And pos1.X < 440 Then flag = True
                        ElseIf pos2.X < 656 Then
                            If pos1.X >= 440 And pos1.X < 656 Then flag = True
                        ElseIf pos1.X >= 656 Then
                            flag = True
                        End If
                    End If
                    ' A peer matched by row, column or box gets the number once. A code of "w"
                    ' selects white, and any other code, including an empty one, selects black.
                    If flag Then
                        If e.c = "w" Then
                            e2.SetNum(e.n, Color.White)
                        Else
                            e2.SetNum(e.n, Color.Black)
                        End If
                    End If
                End If
            End If
        Next
    End Sub

    Private Sub B_load_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_load.Click
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' OpenFile returns the chosen file's stream; closing the reader at the end also closes
            ' that stream.
            Dim sr As IO.TextReader = New IO.StreamReader(OpenFileDialog1.OpenFile())
            If Not sr Is Nothing Then
                ' Peek returns -1 at end of file, so the loop reads every line, including a last
                ' line with no trailing newline.
                While sr.Peek >= 0
                    Try
                        Dim s As String = sr.ReadLine
                        ' Each line is split at its first colon: the name is the part before it
                        ' and the status is everything after, so a status may itself contain
                        ' colons. For "SudokuElement4x47:abc" the name is SudokuElement4x47 and
                        ' the status is "abc". On a line with no colon, IndexOf returns -1, so the
                        ' next Substring gets a length of -1 and throws, and the Catch skips that
                        ' line.
                        Dim ss As String = s.Substring(s.IndexOf(":") + 1)
                        s = s.Substring(0, s.IndexOf(":"))
                        For Each cont As Control In Me.Controls
                            ' Names are compared exactly, so a line affects only the cell whose
                            ' control name it carries, and a name that matches nothing is ignored.
                            ' Lines are applied in file order, so if a name appears twice the cell
                            ' keeps the last status.
                            If cont.Name = s Then
                                Dim se4x4 As sudokuElement4x4 = CType(cont, sudokuElement4x4)
                                se4x4.Status = ss
                            End If
                        Next
                    Catch Ex As Exception

                    End Try

                End While
                sr.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes the same line format that B_load_Click reads back.
    ''' </summary>
    Private Sub B_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_save.Click
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim sw As IO.TextWriter = New IO.StreamWriter(SaveFileDialog1.OpenFile())
            If Not sw Is Nothing Then

                Try
                    For Each cont As Control In Me.Controls
                        ' The prefix test selects the cells. Lines are written in Me.Controls
                        ' order, which Load does not depend on because it matches by name.
                        If cont.Name.StartsWith("SudokuElement4x4") Then
                            Dim se4x4 As sudokuElement4x4 = CType(cont, sudokuElement4x4)
                            ' The control names here contain no colon, so Load's split at the
                            ' first colon recovers the name and status exactly.
                            sw.WriteLine(se4x4.Name + ":" + se4x4.Status)
                        End If
                    Next
                Catch Ex As Exception

                End Try

                ' Close flushes the writer's buffer and closes the file stream. Because the Catch
                ' swallows any exception, this still runs when the loop stops early, and the file
                ' keeps the lines written up to that point.
                sw.Close()
            End If
        End If
    End Sub

End Class
