Option Strict On
Option Explicit On

Imports sudoku16Element

Partial Public Class TabellaRisolutivaSudoku
    Inherits System.Windows.Forms.Form

#Region " Dichiarazione Elementi Sudoku "

#End Region

#Region " Codice generato da Progettazione Windows Form "

    'SudokuElement4x4 


#End Region

End Class
