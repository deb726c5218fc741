Imports System

''' <summary>
''' The digit n of the sudokuElement1x16 button that raised PressedN or ReleasedN.
''' </summary>
Public Class PressedEventArgs
    Inherits EventArgs
    ''' <summary>
    ''' Defaults to 0 if unassigned; listeners cannot tell that from a real value.
    ''' </summary>
    Public n As Integer
End Class
