' Runs this form as the application's main window on a single-threaded apartment thread, and on
' disposal frees the designer components before the base form cleans up.
Partial Public Class TabellaRisolutivaSudoku
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds seventeen flags, indices 0 through 16, because Visual Basic array declarations give
    ''' the upper bound rather than the length.
    ''' </summary>
    Protected evidenziatore(16) As Boolean

    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New TabellaRisolutivaSudoku)
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
