Partial Public Class TabellaRisolutivaSudoku

    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    'SudokuElement4x4 


#End Region

End Class
