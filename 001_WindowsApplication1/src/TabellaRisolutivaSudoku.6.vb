Imports sudoku16Element

Partial Public Class TabellaRisolutivaSudoku
    Inherits System.Windows.Forms.Form

End Class
