''' <summary>
''' The digit bar: sixteen buttons in one row, Button1 on the left to Button16 on the right.
''' Pressing the mouse on button n raises PressedN with n, releasing it raises ReleasedN.
''' </summary>
Public Class sudokuElement1x16

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Public Event PressedN(ByVal sender As Object, ByVal e As PressedEventArgs)
    Public Event ReleasedN(ByVal sender As Object, ByVal e As PressedEventArgs)

    ''' <summary>
    ''' The digit is the button's name after the 6 characters of "Button", as in sudokuElement4x4.
    ''' </summary>
    Private Function ArgFrom(ByVal b As Button) As PressedEventArgs
        ArgFrom = New PressedEventArgs()
        ArgFrom.n = CInt(b.Name.Substring(6))
    End Function

    Private Sub ButtonX_MouseDown(ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles Button1.MouseDown, Button2.MouseDown, Button3.MouseDown, Button4.MouseDown, _
    Button5.MouseDown, Button6.MouseDown, Button7.MouseDown, Button8.MouseDown, _
    Button9.MouseDown, Button10.MouseDown, Button11.MouseDown, Button12.MouseDown, _
    Button13.MouseDown, Button14.MouseDown, Button15.MouseDown, Button16.MouseDown
        RaiseEvent PressedN(Me, ArgFrom(sender))
    End Sub

    Private Sub ButtonX_MouseUp(ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles Button1.MouseUp, Button2.MouseUp, Button3.MouseUp, Button4.MouseUp, _
    Button5.MouseUp, Button6.MouseUp, Button7.MouseUp, Button8.MouseUp, _
    Button9.MouseUp, Button10.MouseUp, Button11.MouseUp, Button12.MouseUp, _
    Button13.MouseUp, Button14.MouseUp, Button15.MouseUp, Button16.MouseUp
        RaiseEvent ReleasedN(Me, ArgFrom(sender))
    End Sub

End Class
