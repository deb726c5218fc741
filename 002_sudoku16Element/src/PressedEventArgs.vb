Imports System

''' <summary>
''' The cases for PressedEventArgs,
''' to store the data made by KeyPressed event
''' </summary>
Public Class PressedEventArgs
    Inherits EventArgs
    ''' <summary>
    ''' Defaults to 0 if unassigned; listeners cannot tell that from a real value.
    ''' </summary>
    Public n As Integer
End Class
