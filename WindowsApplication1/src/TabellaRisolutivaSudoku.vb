Partial Public Class TabellaRisolutivaSudoku
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' There are 256 of these block fields, and their numeric suffixes appear in no particular
    ''' order. Nothing may rely on the declaration order to find a block or its place in the grid.
    ''' </summary>
    Friend WithEvents SudokuElement4x483 As sudoku16Element.sudokuElement4x4
    ''' <summary>
    ''' Each cell field is WithEvents so that the Magic handler can name it in its Handles clause,
    ''' and a field dropped from here must also leave that clause or the build fails. Only sending
    ''' depends on that clause. Receiving a propagated digit, ShowOnly, RefreshAll and saving all
    ''' find cells by walking Me.Controls, so a cell that is in Me.Controls but not in the clause
    ''' still receives digits from its peers.
    ''' </summary>
    Friend WithEvents SudokuElement4x432 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x433 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x431 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x434 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x482 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x484 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x430 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x485 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x486 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x487 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x488 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x489 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x490 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x435 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x491 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x492 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x493 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x494 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x495 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x429 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x496 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x497 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x498 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x499 As sudoku16Element.sudokuElement4x4
    ''' <summary>
    ''' Suffixes run past two digits. A cell whose Name is, say, SudokuElement4x4100 still begins
    ''' with the prefix SudokuElement4x4 that the press, release and save handlers test with
    ''' StartsWith. In the saved file it appears as that name, a colon and its Status, and the
    ''' loader splits at the first colon, so suffix length never affects parsing.
    ''' </summary>
    Friend WithEvents SudokuElement4x4100 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4101 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4102 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x436 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4103 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4104 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4105 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4106 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x428 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4107 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4108 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4109 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4110 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4111 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4112 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4113 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4114 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x437 As sudoku16Element.sudokuElement4x4
    ''' <summary>
    ''' Box membership comes from each cell's unscrolled Location, placed in one of the bands below
    ''' 224, 224 to 439, 440 to 655, and 656 and up. For example, unscrolled (230, 700) falls in X
    ''' band two and Y band four. It therefore shares a box with (400, 660) but not with (440, 660),
    ''' whose X is already in band three.
    ''' </summary>
    Friend WithEvents SudokuElement4x4115 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4116 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4117 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x427 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4118 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4119 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4120 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4121 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4122 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4123 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x438 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x426 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x425 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x424 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x423 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4166 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4167 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4168 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4169 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4170 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4171 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4172 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x422 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4173 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4174 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4175 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4176 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4177 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4178 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4179 As sudoku16Element.sudokuElement4x4
    ''' <summary>
    ''' Scrolling does not change which cells are peers. With the form scrolled 100 pixels down,
    ''' AutoScrollPosition is (0, -100), so a cell laid out at Y=700 reports Location.Y=600.
    ''' Subtracting the scroll gives 700 again, and the band test still places it at 656 or above.
    ''' The row and column tests compare raw Locations, and both cells shift by the same amount, so
    ''' equality is unaffected.
    ''' </summary>
    Friend WithEvents SudokuElement4x4180 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4181 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4182 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4183 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x421 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4184 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4185 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4186 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4187 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4188 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4189 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4190 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4191 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4192 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4193 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4194 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x420 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4195 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4196 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4197 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4198 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4199 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4200 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4201 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4202 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4203 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4204 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4205 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x419 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4206 As sudoku16Element.sudokuElement4x4
    ''' <summary>
    ''' A cell's Status string is all that is saved for it. Saving writes it after the name and
    ''' colon, and loading assigns the text after the first colon back unchanged, so colons inside a
    ''' Status survive the round trip. A saved line whose name matches no control is ignored on
    ''' load.
    ''' </summary>
    Friend WithEvents SudokuElement4x4207 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4208 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4209 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4210 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4211 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4212 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4213 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4214 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4215 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4216 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x418 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4217 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4218 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4219 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4220 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4221 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4222 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4223 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4224 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4225 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4226 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4227 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x417 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4228 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4229 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4230 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4231 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4232 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4233 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4234 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4235 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4236 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4237 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4238 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x416 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4239 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4240 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4241 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4242 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4243 As sudoku16Element.sudokuElement4x4
    ''' <summary>
    ''' When a cell raises Magic, each peer receives the same digit through SetNum, in white only
    ''' when the colour string is exactly "w" and in black otherwise. The sender is skipped by
    ''' comparing Names, so two cells that had the same Name would also skip each other.
    ''' </summary>
    Friend WithEvents SudokuElement4x4244 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4245 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4246 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4247 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4248 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4249 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x415 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4250 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4251 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4252 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4253 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4254 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x4255 As sudoku16Element.sudokuElement4x4
    ''' <summary>
    ''' Three thresholds per axis give four bands each way and so sixteen possible boxes. Because
    ''' the box test reads only positions, a cell placed on the wrong side of 224, 440 or 656 takes
    ''' part in the neighbouring box's updates.
    ''' </summary>
    Friend WithEvents SudokuElement4x4256 As sudoku16Element.sudokuElement4x4
    ''' <summary>
    ''' This is the only 1×16 element on the form. Unlike the blocks, it has no numbered siblings to
    ''' mix it up with.
    ''' </summary>
    Friend WithEvents SudokuElement1x161 As sudoku16Element.sudokuElement1x16
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' B_save and B_load are WithEvents too, so their Click handling depends on these field names.
    ''' Renaming a field without renaming its Handles clause breaks the wiring at compile time.
    ''' </summary>
    Friend WithEvents B_save As System.Windows.Forms.Button
    ''' <summary>
    ''' This is an ordinary grid cell despite its place among the buttons. Its Magic event is wired
    ''' in the same Handles clause as every other cell.
    ''' </summary>
    Friend WithEvents SudokuElement4x414 As sudoku16Element.sudokuElement4x4
    ''' <summary>
    ''' Loading compares each line's name with the Name of every control on the form and casts any
    ''' match to sudokuElement4x4. If that cast throws, the per-line Try catches it and the next
    ''' line is read. Cells that no line names keep their current Status, so a load overlays the
    ''' file on the grid rather than clearing it first.
    ''' </summary>
    Friend WithEvents B_load As System.Windows.Forms.Button
    ''' <summary>
    ''' The two file dialogs are fields rather than locals, so a path or filter set on one persists
    ''' between uses while the form lives.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' Saving opens the chosen file through this dialog's OpenFile and writes inside one Try that
    ''' wraps the whole loop. An exception ends the writing early, but the Close after the Try still
    ''' runs and keeps the lines written so far.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' These declarations, from here down to SudokuElement4x412, hold the remaining blocks,
    ''' including the low suffixes 1 to 13. They belong to the same set as those above, even though
    ''' they are declared after the buttons and dialogs.
    ''' </summary>
    Friend WithEvents SudokuElement4x42 As sudoku16Element.sudokuElement4x4
    ''' <summary>
    ''' The press and release handlers each wrap their whole loop in one Try. If a call on one cell
    ''' throws, the cells after it in Me.Controls stay unchanged for that press or release.
    ''' </summary>
    Friend WithEvents SudokuElement4x43 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x44 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x45 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x46 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x47 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x413 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x48 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x49 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x41 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x410 As sudoku16Element.sudokuElement4x4
    Friend WithEvents SudokuElement4x411 As sudoku16Element.sudokuElement4x4
    ''' <summary>
    ''' Save writes cells in Me.Controls order, which need not follow suffix order, so a file may
    ''' list SudokuElement4x412 before or after SudokuElement4x41. Loading does not depend on line
    ''' order unless a name repeats.
    ''' </summary>
    Friend WithEvents SudokuElement4x412 As sudoku16Element.sudokuElement4x4
    ''' <summary>
    ''' This is the only member here declared Private. Other code in the assembly cannot reach this
    ''' container.
    ''' </summary>
    Private components As System.ComponentModel.IContainer


End Class
