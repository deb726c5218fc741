''' <summary>
''' A user control of sixteen buttons in which each button's back colour records one of four marks:
''' white, black, red or green. Left clicks cycle one button's colour. A right-button release either
''' clears the whole grid or blacks it out around one red button, then raises Magic to report that
''' button and which case happened. ShowOnly saves every colour into the last fields before it
''' repaints; HideN, ShowN and RefreshAll work from that saved copy, so ShowOnly must run before
''' them. Status converts the sixteen colours to and from a sixteen-digit string.
''' </summary>
Public Class sudokuElement4x4

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Created in the Load handler and refilled in the right-button handler just before each Magic
    ''' raise, so the same instance carries every event.
    ''' </summary>
    Private arg As MagicEventArgs
    ''' <summary>
    ''' Raised only from ButtonX_MouseUp, after the grid has been recoloured; e carries the button
    ''' number as text and "w" for a cleared grid or "r" for a marked cell.
    ''' </summary>
    Public Event Magic(ByVal sender As Object, ByVal e As MagicEventArgs)

    ''' <summary>
    ''' last1 to last16 hold the snapshot that ShowOnly takes of each button's colour. RefreshAll
    ''' copies them back, and HideN and ShowN use them to act only on cells that were white at
    ''' snapshot time. Until ShowOnly runs they hold the default Color value, which never equals
    ''' White, so HideN and ShowN then change nothing.
    ''' </summary>
    Private last1 As Color
    Private last2 As Color
    Private last3 As Color
    Private last4 As Color
    Private last5 As Color
    Private last6 As Color
    Private last7 As Color
    Private last8 As Color
    Private last9 As Color
    Private last10 As Color
    Private last11 As Color
    Private last12 As Color
    Private last13 As Color
    Private last14 As Color
    Private last15 As Color
    Private last16 As Color

    Private Sub sudokuElement4x4_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        arg = New MagicEventArgs()
    End Sub

    ''' <summary>
    ''' Blacks out button n only if that cell was white in the last ShowOnly snapshot. The live
    ''' colour is ignored. Any n outside 1 to 16 matches no branch and leaves the grid as it is. For
    ''' example, with last5 white, HideN(5) sets Button5 to black.
    ''' </summary>
    Public Sub HideN(ByVal n)
        If n = 1 And last1.Equals(Color.White) Then
            Button1.BackColor = Color.Black
        End If
        If n = 2 And last2.Equals(Color.White) Then
            Button2.BackColor = Color.Black
        End If
        If n = 3 And last3.Equals(Color.White) Then
            Button3.BackColor = Color.Black
        End If
        If n = 4 And last4.Equals(Color.White) Then
            Button4.BackColor = Color.Black
        End If
        If n = 5 And last5.Equals(Color.White) Then
            Button5.BackColor = Color.Black
        End If
        If n = 6 And last6.Equals(Color.White) Then
            Button6.BackColor = Color.Black
        End If
        If n = 7 And last7.Equals(Color.White) Then
            Button7.BackColor = Color.Black
        End If
        If n = 8 And last8.Equals(Color.White) Then
            Button8.BackColor = Color.Black
        End If
        If n = 9 And last9.Equals(Color.White) Then
            Button9.BackColor = Color.Black
        End If
        If n = 10 And last10.Equals(Color.White) Then
            Button10.BackColor = Color.Black
        End If
        If n = 11 And last11.Equals(Color.White) Then
            Button11.BackColor = Color.Black
        End If
        If n = 12 And last12.Equals(Color.White) Then
            Button12.BackColor = Color.Black
        End If
        If n = 13 And last13.Equals(Color.White) Then
            Button13.BackColor = Color.Black
        End If
        If n = 14 And last14.Equals(Color.White) Then
            Button14.BackColor = Color.Black
        End If
        If n = 15 And last15.Equals(Color.White) Then
            Button15.BackColor = Color.Black
        End If
        If n = 16 And last16.Equals(Color.White) Then
            Button16.BackColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Counterpart of HideN that paints button n green when its snapshot colour was white. For
    ''' example, after ShowOnly(3), calling ShowN(7) also turns Button7 green if it had been white,
    ''' so two cells are highlighted at once.
    ''' </summary>
    Public Sub ShowN(ByVal n)
        If n = 1 And last1.Equals(Color.White) Then
            Button1.BackColor = Color.Green
        End If
        If n = 2 And last2.Equals(Color.White) Then
            Button2.BackColor = Color.Green
        End If
        If n = 3 And last3.Equals(Color.White) Then
            Button3.BackColor = Color.Green
        End If
        If n = 4 And last4.Equals(Color.White) Then
            Button4.BackColor = Color.Green
        End If
        If n = 5 And last5.Equals(Color.White) Then
            Button5.BackColor = Color.Green
        End If
        If n = 6 And last6.Equals(Color.White) Then
            Button6.BackColor = Color.Green
        End If
        If n = 7 And last7.Equals(Color.White) Then
            Button7.BackColor = Color.Green
        End If
        If n = 8 And last8.Equals(Color.White) Then
            Button8.BackColor = Color.Green
        End If
        If n = 9 And last9.Equals(Color.White) Then
            Button9.BackColor = Color.Green
        End If
        If n = 10 And last10.Equals(Color.White) Then
            Button10.BackColor = Color.Green
        End If
        If n = 11 And last11.Equals(Color.White) Then
            Button11.BackColor = Color.Green
        End If
        If n = 12 And last12.Equals(Color.White) Then
            Button12.BackColor = Color.Green
        End If
        If n = 13 And last13.Equals(Color.White) Then
            Button13.BackColor = Color.Green
        End If
        If n = 14 And last14.Equals(Color.White) Then
            Button14.BackColor = Color.Green
        End If
        If n = 15 And last15.Equals(Color.White) Then
            Button15.BackColor = Color.Green
        End If
        If n = 16 And last16.Equals(Color.White) Then
            Button16.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Saves all sixteen colours first, then repaints the grid. Button n turns green only if it is
    ''' currently white; every other button turns black, and so does button n if it was not white.
    ''' The order matters: if the snapshot were taken after repainting, RefreshAll would restore the
    ''' highlighted colours instead of the user's marks. For example, ShowOnly(4) with Button4 red
    ''' leaves all sixteen buttons black.
    ''' </summary>
    Public Sub ShowOnly(ByVal n)
        last1 = Button1.BackColor
        last2 = Button2.BackColor
        last3 = Button3.BackColor
        last4 = Button4.BackColor
        last5 = Button5.BackColor
        last6 = Button6.BackColor
        last7 = Button7.BackColor
        last8 = Button8.BackColor
        last9 = Button9.BackColor
        last10 = Button10.BackColor
        last11 = Button11.BackColor
        last12 = Button12.BackColor
        last13 = Button13.BackColor
        last14 = Button14.BackColor
        last15 = Button15.BackColor
        last16 = Button16.BackColor

        ' The live colour read here still equals the snapshot, because each branch recolours only
        ' its own button.
        If n = 1 And Button1.BackColor.Equals(Color.White) Then
            Button1.BackColor = Color.Green
        Else
            Button1.BackColor = Color.Black
        End If
        If n = 2 And Button2.BackColor.Equals(Color.White) Then
            Button2.BackColor = Color.Green
        Else
            Button2.BackColor = Color.Black
        End If
        If n = 3 And Button3.BackColor.Equals(Color.White) Then
            Button3.BackColor = Color.Green
        Else
            Button3.BackColor = Color.Black
        End If
        If n = 4 And Button4.BackColor.Equals(Color.White) Then
            Button4.BackColor = Color.Green
        Else
            Button4.BackColor = Color.Black
        End If
        If n = 5 And Button5.BackColor.Equals(Color.White) Then
            Button5.BackColor = Color.Green
        Else
            Button5.BackColor = Color.Black
        End If
        If n = 6 And Button6.BackColor.Equals(Color.White) Then
            Button6.BackColor = Color.Green
        Else
            Button6.BackColor = Color.Black
        End If
        If n = 7 And Button7.BackColor.Equals(Color.White) Then
            Button7.BackColor = Color.Green
        Else
            Button7.BackColor = Color.Black
        End If
        If n = 8 And Button8.BackColor.Equals(Color.White) Then
            Button8.BackColor = Color.Green
        Else
            Button8.BackColor = Color.Black
        End If
        If n = 9 And Button9.BackColor.Equals(Color.White) Then
            Button9.BackColor = Color.Green
        Else
            Button9.BackColor = Color.Black
        End If
        If n = 10 And Button10.BackColor.Equals(Color.White) Then
            Button10.BackColor = Color.Green
        Else
            Button10.BackColor = Color.Black
        End If
        If n = 11 And Button11.BackColor.Equals(Color.White) Then
            Button11.BackColor = Color.Green
        Else
            Button11.BackColor = Color.Black
        End If
        If n = 12 And Button12.BackColor.Equals(Color.White) Then
            Button12.BackColor = Color.Green
        Else
            Button12.BackColor = Color.Black
        End If
        If n = 13 And Button13.BackColor.Equals(Color.White) Then
            Button13.BackColor = Color.Green
        Else
            Button13.BackColor = Color.Black
        End If
        If n = 14 And Button14.BackColor.Equals(Color.White) Then
            Button14.BackColor = Color.Green
        Else
            Button14.BackColor = Color.Black
        End If
        If n = 15 And Button15.BackColor.Equals(Color.White) Then
            Button15.BackColor = Color.Green
        Else
            Button15.BackColor = Color.Black
        End If
        If n = 16 And Button16.BackColor.Equals(Color.White) Then
            Button16.BackColor = Color.Green
        Else
            Button16.BackColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Undoes ShowOnly, HideN and ShowN by copying the snapshot back. Any clicks made since the
    ''' snapshot are overwritten.
    ''' </summary>
    Public Sub RefreshAll()
        Button1.BackColor = last1
        Button2.BackColor = last2
        Button3.BackColor = last3
        Button4.BackColor = last4
        Button5.BackColor = last5
        Button6.BackColor = last6
        Button7.BackColor = last7
        Button8.BackColor = last8
        Button9.BackColor = last9
        Button10.BackColor = last10
        Button11.BackColor = last11
        Button12.BackColor = last12
        Button13.BackColor = last13
        Button14.BackColor = last14
        Button15.BackColor = last15
        Button16.BackColor = last16
    End Sub

    ''' <summary>
    ''' Shared by all sixteen buttons, this cycles the clicked one from white to black, from black
    ''' to red, and from red to white. Any other colour, such as green set by ShowN, goes straight
    ''' to white.
    ''' </summary>
    Private Sub ButtonX_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) _
    Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click, _
    Button5.Click, Button6.Click, Button7.Click, Button8.Click, _
    Button9.Click, Button10.Click, Button11.Click, Button12.Click, _
    Button13.Click, Button14.Click, Button15.Click, Button16.Click
        Dim b As Button
        ' The implicit conversion from Object works because only the sixteen buttons are wired to
        ' this handler.
        b = sender
        If b.BackColor.Equals(Color.White) Then
            b.BackColor = Color.Black
        Else
            If b.BackColor.Equals(Color.Black) Then
                b.BackColor = Color.Red
            Else
                b.BackColor = Color.White
            End If
        End If
    End Sub

    ''' <summary>
    ''' Acts only on the right mouse button. A red button clears the grid; any other colour makes
    ''' the clicked button the single red cell on a black grid. Two right-clicks on the same cell
    ''' therefore raise first "r" and then "w".
    ''' </summary>
    Private Sub ButtonX_MouseUp(ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles Button1.MouseUp, Button2.MouseUp, Button3.MouseUp, Button4.MouseUp, _
    Button5.MouseUp, Button6.MouseUp, Button7.MouseUp, Button8.MouseUp, _
    Button9.MouseUp, Button10.MouseUp, Button11.MouseUp, Button12.MouseUp, _
    Button13.MouseUp, Button14.MouseUp, Button15.MouseUp, Button16.MouseUp
        Dim b As Button
        b = sender

        ' Other mouse buttons return here before any colour changes or event is raised.
        If e.Button <> MouseButtons.Right Then
            Exit Sub
        End If

        If b.BackColor.Equals(Color.Red) Then
            Button1.BackColor = Color.White
            Button2.BackColor = Color.White
            Button3.BackColor = Color.White
            Button4.BackColor = Color.White
            Button5.BackColor = Color.White
            Button6.BackColor = Color.White
            Button7.BackColor = Color.White
            Button8.BackColor = Color.White
            Button9.BackColor = Color.White
            Button10.BackColor = Color.White
            Button11.BackColor = Color.White
            Button12.BackColor = Color.White
            Button13.BackColor = Color.White
            Button14.BackColor = Color.White
            Button15.BackColor = Color.White
            Button16.BackColor = Color.White
            ' Substring(6) drops the six-letter prefix "Button" from the designer name, so
            ' Button12 yields "12". Renaming the buttons would change what handlers receive.
            arg.n = b.Name.Substring(6)
            arg.c = "w"
            RaiseEvent Magic(Me, arg)
        Else
            Button1.BackColor = Color.Black
            Button2.BackColor = Color.Black
            Button3.BackColor = Color.Black
            Button4.BackColor = Color.Black
            Button5.BackColor = Color.Black
            Button6.BackColor = Color.Black
            Button7.BackColor = Color.Black
            Button8.BackColor = Color.Black
            Button9.BackColor = Color.Black
            Button10.BackColor = Color.Black
            Button11.BackColor = Color.Black
            Button12.BackColor = Color.Black
            Button13.BackColor = Color.Black
            Button14.BackColor = Color.Black
            Button15.BackColor = Color.Black
            Button16.BackColor = Color.Black
            ' Set after the blanket blackout so that the clicked button ends up red.
            b.BackColor = Color.Red
            arg.n = b.Name.Substring(6)
            arg.c = "r"
            RaiseEvent Magic(Me, arg)
        End If
    End Sub

    ''' <summary>
    ''' Encodes a colour as one digit: black is "1", red "2" and green "3". White, and any colour
    ''' not listed, becomes "0". Since the colours are distinct, at most one test can succeed.
    ''' </summary>
    Public Function NumFromColor(ByVal cc As Color) As String
        NumFromColor = "0"
        If cc.Equals(Color.Black) Then
            NumFromColor = "1"
        End If
        If cc.Equals(Color.Red) Then
            NumFromColor = "2"
        End If
        If cc.Equals(Color.Green) Then
            NumFromColor = "3"
        End If
    End Function

    ''' <summary>
    ''' Inverse of NumFromColor. "1", "2" and "3" give black, red and green; every other string,
    ''' including "0", gives white. A round trip through both functions therefore turns any unlisted
    ''' colour into white.
    ''' </summary>
    Public Function ColorFromNum(ByVal nn As String) As Color
        ColorFromNum = Color.White
        If nn = "1" Then
            ColorFromNum = Color.Black
        End If
        If nn = "2" Then
            ColorFromNum = Color.Red
        End If
        If nn = "3" Then
            ColorFromNum = Color.Green
        End If
    End Function

    ''' <summary>
    ''' Scans every child control and sets the colour of the one whose lowercased name equals
    ''' "button" followed by nn. For example, nn "7" matches Button7. Only the control name is
    ''' lowercased, not nn. A number with no matching control changes nothing. The loop does not
    ''' stop at the first match.
    ''' </summary>
    Public Sub SetNum(ByVal nn As String, ByVal cc As Color)
        Dim ctrl As Control
        For Each ctrl In Me.Controls
            If ctrl.Name.ToLower = "button" & nn Then
                ctrl.BackColor = cc
            End If
        Next
    End Sub

    ''' <summary>
    ''' Get returns sixteen characters, where position i describes Button(i+1). For example, a white
    ''' first button, a red second button and the rest black give "0211111111111111".
    ''' </summary>
    Public Property Status() As String
        Get
            Status = NumFromColor(Button1.BackColor)
            Status = Status & NumFromColor(Button2.BackColor)
            Status = Status & NumFromColor(Button3.BackColor)
            Status = Status & NumFromColor(Button4.BackColor)
            Status = Status & NumFromColor(Button5.BackColor)
            Status = Status & NumFromColor(Button6.BackColor)
            Status = Status & NumFromColor(Button7.BackColor)
            Status = Status & NumFromColor(Button8.BackColor)
            Status = Status & NumFromColor(Button9.BackColor)
            Status = Status & NumFromColor(Button10.BackColor)
            Status = Status & NumFromColor(Button11.BackColor)
            Status = Status & NumFromColor(Button12.BackColor)
            Status = Status & NumFromColor(Button13.BackColor)
            Status = Status & NumFromColor(Button14.BackColor)
            Status = Status & NumFromColor(Button15.BackColor)
            Status = Status & NumFromColor(Button16.BackColor)
        End Get
        Set(ByVal Value As String)
            ' Set reads the first sixteen characters, one per button. A shorter string makes
            ' Substring throw partway through, so the earlier buttons are already recoloured.
            ' Extra characters are ignored. The last snapshot is not updated.
            Button1.BackColor = ColorFromNum(Value.Substring(0, 1))
            Button2.BackColor = ColorFromNum(Value.Substring(1, 1))
            Button3.BackColor = ColorFromNum(Value.Substring(2, 1))
            Button4.BackColor = ColorFromNum(Value.Substring(3, 1))
            Button5.BackColor = ColorFromNum(Value.Substring(4, 1))
            Button6.BackColor = ColorFromNum(Value.Substring(5, 1))
            Button7.BackColor = ColorFromNum(Value.Substring(6, 1))
            Button8.BackColor = ColorFromNum(Value.Substring(7, 1))
            Button9.BackColor = ColorFromNum(Value.Substring(8, 1))
            Button10.BackColor = ColorFromNum(Value.Substring(9, 1))
            Button11.BackColor = ColorFromNum(Value.Substring(10, 1))
            Button12.BackColor = ColorFromNum(Value.Substring(11, 1))
            Button13.BackColor = ColorFromNum(Value.Substring(12, 1))
            Button14.BackColor = ColorFromNum(Value.Substring(13, 1))
            Button15.BackColor = ColorFromNum(Value.Substring(14, 1))
            Button16.BackColor = ColorFromNum(Value.Substring(15, 1))
        End Set
    End Property

End Class
