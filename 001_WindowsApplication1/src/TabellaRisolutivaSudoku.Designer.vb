Partial Class TabellaRisolutivaSudoku
    Inherits System.Windows.Forms.Form

    Friend WithEvents SudokuElement4x439 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x440 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x441 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x442 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x443 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x444 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x445 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x446 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x447 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x448 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x449 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x450 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x451 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x452 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x453 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x454 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x455 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x456 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x457 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x458 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x459 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x460 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x461 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x462 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x463 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x464 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x465 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x466 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x467 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x468 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x469 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x470 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x471 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x472 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x473 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x474 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x475 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x476 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x477 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x478 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x479 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x480 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x481 As sudoku16Element.sudokuElement4x4
End Class
