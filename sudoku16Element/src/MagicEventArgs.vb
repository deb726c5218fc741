' Event data carrying two public string fields, both Nothing until assigned.
Imports System

Public Class MagicEventArgs
    Inherits System.EventArgs


    Public n As String
    Public c As String

End Class
