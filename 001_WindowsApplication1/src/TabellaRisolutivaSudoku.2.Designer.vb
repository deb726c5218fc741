Partial Class TabellaRisolutivaSudoku
    Inherits System.Windows.Forms.Form

    Friend WithEvents SudokuElement4x4124 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4125 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4126 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4127 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4128 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4129 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4130 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4131 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4132 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4133 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4134 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4135 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4136 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4137 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4138 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4139 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4140 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4141 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4142 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4143 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4144 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4145 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4146 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4147 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4148 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4149 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4150 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4151 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4152 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4153 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4154 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4155 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4156 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4157 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4158 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4159 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4160 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4161 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4162 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4163 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4164 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4165 As sudoku16Element.sudokuElement4x4

End Class
