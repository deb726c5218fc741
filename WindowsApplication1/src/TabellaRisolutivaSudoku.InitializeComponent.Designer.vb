Partial Class TabellaRisolutivaSudoku
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(TabellaRisolutivaSudoku))
        Me.SudokuElement4x42 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x43 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x44 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x45 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x46 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x47 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x48 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x49 = New sudoku16Element.sudokuElement4x4
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.B_save = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.B_load = New System.Windows.Forms.Button
        Me.SudokuElement4x41 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x410 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x411 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x412 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x413 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x414 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x415 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x416 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x417 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x418 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x419 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x420 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x421 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x422 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x423 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x424 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x425 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x426 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x427 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x428 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x429 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x430 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x431 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x432 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x433 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x434 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x435 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x436 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x437 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x438 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x439 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x440 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x441 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x442 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x443 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x444 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x445 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x446 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x447 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x448 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x449 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x450 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x451 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x452 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x453 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x454 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x455 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x456 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x457 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x458 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x459 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x460 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x461 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x462 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x463 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x464 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x465 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x466 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x467 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x468 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x469 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x470 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x471 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x472 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x473 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x474 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x475 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x476 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x477 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x478 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x479 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x480 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x481 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x482 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x483 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x484 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x485 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x486 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x487 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x488 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x489 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x490 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x491 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x492 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x493 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x494 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x495 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x496 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x497 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x498 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x499 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4100 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4101 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4102 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4103 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4104 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4105 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4106 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4107 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4108 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4109 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4110 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4111 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4112 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4113 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4114 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4115 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4116 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4117 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4118 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4119 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4120 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4121 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4122 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4123 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4124 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4125 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4126 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4127 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4128 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4129 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4130 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4131 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4132 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4133 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4134 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4135 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4136 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4137 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4138 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4139 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4140 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4141 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4142 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4143 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4144 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4145 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4146 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4147 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4148 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4149 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4150 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4151 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4152 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4153 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4154 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4155 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4156 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4157 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4158 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4159 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4160 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4161 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4162 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4163 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4164 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4165 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4166 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4167 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4168 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4169 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4170 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4171 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4172 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4173 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4174 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4175 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4176 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4177 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4178 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4179 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4180 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4181 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4182 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4183 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4184 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4185 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4186 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4187 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4188 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4189 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4190 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4191 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4192 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4193 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4194 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4195 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4196 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4197 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4198 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4199 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4200 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4201 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4202 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4203 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4204 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4205 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4206 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4207 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4208 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4209 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4210 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4211 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4212 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4213 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4214 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4215 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4216 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4217 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4218 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4219 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4220 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4221 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4222 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4223 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4224 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4225 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4226 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4227 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4228 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4229 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4230 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4231 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4232 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4233 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4234 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4235 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4236 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4237 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4238 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4239 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4240 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4241 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4242 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4243 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4244 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4245 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4246 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4247 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4248 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4249 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4250 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4251 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4252 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4253 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4254 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4255 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement4x4256 = New sudoku16Element.sudokuElement4x4
        Me.SudokuElement1x161 = New sudoku16Element.sudokuElement1x16
        Me.SuspendLayout()
        '
        'SudokuElement4x42
        '
        Me.SudokuElement4x42.Location = New System.Drawing.Point(58, 8)
        Me.SudokuElement4x42.Name = "SudokuElement4x42"
        Me.SudokuElement4x42.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x42.Status = "0000000000000000"
        Me.SudokuElement4x42.TabIndex = 1
        '
        'SudokuElement4x43
        '
        Me.SudokuElement4x43.Location = New System.Drawing.Point(108, 8)
        Me.SudokuElement4x43.Name = "SudokuElement4x43"
        Me.SudokuElement4x43.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x43.Status = "0000000000000000"
        Me.SudokuElement4x43.TabIndex = 2
        '
        'SudokuElement4x44
        '
        Me.SudokuElement4x44.Location = New System.Drawing.Point(8, 58)
        Me.SudokuElement4x44.Name = "SudokuElement4x44"
        Me.SudokuElement4x44.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x44.Status = "0000000000000000"
        Me.SudokuElement4x44.TabIndex = 3
        '
        'SudokuElement4x45
        '
        Me.SudokuElement4x45.Location = New System.Drawing.Point(58, 58)
        Me.SudokuElement4x45.Name = "SudokuElement4x45"
        Me.SudokuElement4x45.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x45.Status = "0000000000000000"
        Me.SudokuElement4x45.TabIndex = 4
        '
        'SudokuElement4x46
        '
        Me.SudokuElement4x46.Location = New System.Drawing.Point(108, 58)
        Me.SudokuElement4x46.Name = "SudokuElement4x46"
        Me.SudokuElement4x46.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x46.Status = "0000000000000000"
        Me.SudokuElement4x46.TabIndex = 5
        '
        'SudokuElement4x47
        '
        Me.SudokuElement4x47.Location = New System.Drawing.Point(8, 108)
        Me.SudokuElement4x47.Name = "SudokuElement4x47"
        Me.SudokuElement4x47.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x47.Status = "0000000000000000"
        Me.SudokuElement4x47.TabIndex = 6
        '
        'SudokuElement4x48
        '
        Me.SudokuElement4x48.Location = New System.Drawing.Point(58, 108)
        Me.SudokuElement4x48.Name = "SudokuElement4x48"
        Me.SudokuElement4x48.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x48.Status = "0000000000000000"
        Me.SudokuElement4x48.TabIndex = 7
        '
        'SudokuElement4x49
        '
        Me.SudokuElement4x49.Location = New System.Drawing.Point(108, 108)
        Me.SudokuElement4x49.Name = "SudokuElement4x49"
        Me.SudokuElement4x49.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x49.Status = "0000000000000000"
        Me.SudokuElement4x49.TabIndex = 8
        '
        'LinkLabel1
        '
        Me.LinkLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.LinkLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LinkLabel1.Font = New System.Drawing.Font("Kristen ITC", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Blue
        Me.LinkLabel1.Location = New System.Drawing.Point(544, 872)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(208, 24)
        Me.LinkLabel1.TabIndex = 81
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "sudoku.obmelor.it"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinkLabel1.VisitedLinkColor = System.Drawing.Color.Blue
        '
        'B_save
        '
        Me.B_save.BackColor = System.Drawing.SystemColors.Control
        Me.B_save.Location = New System.Drawing.Point(760, 872)
        Me.B_save.Name = "B_save"
        Me.B_save.Size = New System.Drawing.Size(40, 23)
        Me.B_save.TabIndex = 83
        Me.B_save.Text = "&Save"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.DefaultExt = "sdk"
        Me.OpenFileDialog1.Filter = "Sudoku Minato (*.sdk)|*.sdk|All files (*.*)|*.*"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "sdk"
        Me.SaveFileDialog1.Filter = "Sudoku Minato (*.sdk)|*.sdk|All files (*.*)|*.*"
        '
        'B_load
        '
        Me.B_load.BackColor = System.Drawing.SystemColors.Control
        Me.B_load.Location = New System.Drawing.Point(808, 872)
        Me.B_load.Name = "B_load"
        Me.B_load.Size = New System.Drawing.Size(40, 23)
        Me.B_load.TabIndex = 84
        Me.B_load.Text = "&Load"
        '
        'SudokuElement4x41
        '
        Me.SudokuElement4x41.BackColor = System.Drawing.Color.Gray
        Me.SudokuElement4x41.Location = New System.Drawing.Point(8, 8)
        Me.SudokuElement4x41.Name = "SudokuElement4x41"
        Me.SudokuElement4x41.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x41.Status = "0000000000000000"
        Me.SudokuElement4x41.TabIndex = 0
        '
        'SudokuElement4x410
        '
        Me.SudokuElement4x410.Location = New System.Drawing.Point(158, 108)
        Me.SudokuElement4x410.Name = "SudokuElement4x410"
        Me.SudokuElement4x410.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x410.Status = "0000000000000000"
        Me.SudokuElement4x410.TabIndex = 87
        '
        'SudokuElement4x411
        '
        Me.SudokuElement4x411.Location = New System.Drawing.Point(158, 58)
        Me.SudokuElement4x411.Name = "SudokuElement4x411"
        Me.SudokuElement4x411.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x411.Status = "0000000000000000"
        Me.SudokuElement4x411.TabIndex = 86
        '
        'SudokuElement4x412
        '
        Me.SudokuElement4x412.Location = New System.Drawing.Point(158, 8)
        Me.SudokuElement4x412.Name = "SudokuElement4x412"
        Me.SudokuElement4x412.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x412.Status = "0000000000000000"
        Me.SudokuElement4x412.TabIndex = 85
        '
        'SudokuElement4x413
        '
        Me.SudokuElement4x413.Location = New System.Drawing.Point(158, 158)
        Me.SudokuElement4x413.Name = "SudokuElement4x413"
        Me.SudokuElement4x413.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x413.Status = "0000000000000000"
        Me.SudokuElement4x413.TabIndex = 91
        '
        'SudokuElement4x414
        '
        Me.SudokuElement4x414.Location = New System.Drawing.Point(108, 158)
        Me.SudokuElement4x414.Name = "SudokuElement4x414"
        Me.SudokuElement4x414.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x414.Status = "0000000000000000"
        Me.SudokuElement4x414.TabIndex = 90
        '
        'SudokuElement4x415
        '
        Me.SudokuElement4x415.Location = New System.Drawing.Point(58, 158)
        Me.SudokuElement4x415.Name = "SudokuElement4x415"
        Me.SudokuElement4x415.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x415.Status = "0000000000000000"
        Me.SudokuElement4x415.TabIndex = 89
        '
        'SudokuElement4x416
        '
        Me.SudokuElement4x416.Location = New System.Drawing.Point(8, 158)
        Me.SudokuElement4x416.Name = "SudokuElement4x416"
        Me.SudokuElement4x416.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x416.Status = "0000000000000000"
        Me.SudokuElement4x416.TabIndex = 88
        '
        'SudokuElement4x417
        '
        Me.SudokuElement4x417.Location = New System.Drawing.Point(158, 374)
        Me.SudokuElement4x417.Name = "SudokuElement4x417"
        Me.SudokuElement4x417.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x417.Status = "0000000000000000"
        Me.SudokuElement4x417.TabIndex = 107
        '
        'SudokuElement4x418
        '
        Me.SudokuElement4x418.Location = New System.Drawing.Point(108, 374)
        Me.SudokuElement4x418.Name = "SudokuElement4x418"
        Me.SudokuElement4x418.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x418.Status = "0000000000000000"
        Me.SudokuElement4x418.TabIndex = 106
        '
        'SudokuElement4x419
        '
        Me.SudokuElement4x419.Location = New System.Drawing.Point(58, 374)
        Me.SudokuElement4x419.Name = "SudokuElement4x419"
        Me.SudokuElement4x419.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x419.Status = "0000000000000000"
        Me.SudokuElement4x419.TabIndex = 105
        '
        'SudokuElement4x420
        '
        Me.SudokuElement4x420.Location = New System.Drawing.Point(8, 374)
        Me.SudokuElement4x420.Name = "SudokuElement4x420"
        Me.SudokuElement4x420.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x420.Status = "0000000000000000"
        Me.SudokuElement4x420.TabIndex = 104
        '
        'SudokuElement4x421
        '
        Me.SudokuElement4x421.Location = New System.Drawing.Point(158, 324)
        Me.SudokuElement4x421.Name = "SudokuElement4x421"
        Me.SudokuElement4x421.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x421.Status = "0000000000000000"
        Me.SudokuElement4x421.TabIndex = 103
        '
        'SudokuElement4x422
        '
        Me.SudokuElement4x422.Location = New System.Drawing.Point(158, 274)
        Me.SudokuElement4x422.Name = "SudokuElement4x422"
        Me.SudokuElement4x422.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x422.Status = "0000000000000000"
        Me.SudokuElement4x422.TabIndex = 102
        '
        'SudokuElement4x423
        '
        Me.SudokuElement4x423.Location = New System.Drawing.Point(158, 224)
        Me.SudokuElement4x423.Name = "SudokuElement4x423"
        Me.SudokuElement4x423.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x423.Status = "0000000000000000"
        Me.SudokuElement4x423.TabIndex = 101
        '
        'SudokuElement4x424
        '
        Me.SudokuElement4x424.Location = New System.Drawing.Point(108, 324)
        Me.SudokuElement4x424.Name = "SudokuElement4x424"
        Me.SudokuElement4x424.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x424.Status = "0000000000000000"
        Me.SudokuElement4x424.TabIndex = 100
        '
        'SudokuElement4x425
        '
        Me.SudokuElement4x425.Location = New System.Drawing.Point(58, 324)
        Me.SudokuElement4x425.Name = "SudokuElement4x425"
        Me.SudokuElement4x425.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x425.Status = "0000000000000000"
        Me.SudokuElement4x425.TabIndex = 99
        '
        'SudokuElement4x426
        '
        Me.SudokuElement4x426.Location = New System.Drawing.Point(8, 324)
        Me.SudokuElement4x426.Name = "SudokuElement4x426"
        Me.SudokuElement4x426.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x426.Status = "0000000000000000"
        Me.SudokuElement4x426.TabIndex = 98
        '
        'SudokuElement4x427
        '
        Me.SudokuElement4x427.Location = New System.Drawing.Point(108, 274)
        Me.SudokuElement4x427.Name = "SudokuElement4x427"
        Me.SudokuElement4x427.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x427.Status = "0000000000000000"
        Me.SudokuElement4x427.TabIndex = 97
        '
        'SudokuElement4x428
        '
        Me.SudokuElement4x428.Location = New System.Drawing.Point(58, 274)
        Me.SudokuElement4x428.Name = "SudokuElement4x428"
        Me.SudokuElement4x428.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x428.Status = "0000000000000000"
        Me.SudokuElement4x428.TabIndex = 96
        '
        'SudokuElement4x429
        '
        Me.SudokuElement4x429.Location = New System.Drawing.Point(8, 274)
        Me.SudokuElement4x429.Name = "SudokuElement4x429"
        Me.SudokuElement4x429.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x429.Status = "0000000000000000"
        Me.SudokuElement4x429.TabIndex = 95
        '
        'SudokuElement4x430
        '
        Me.SudokuElement4x430.Location = New System.Drawing.Point(108, 224)
        Me.SudokuElement4x430.Name = "SudokuElement4x430"
        Me.SudokuElement4x430.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x430.Status = "0000000000000000"
        Me.SudokuElement4x430.TabIndex = 94
        '
        'SudokuElement4x431
        '
        Me.SudokuElement4x431.Location = New System.Drawing.Point(58, 224)
        Me.SudokuElement4x431.Name = "SudokuElement4x431"
        Me.SudokuElement4x431.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x431.Status = "0000000000000000"
        Me.SudokuElement4x431.TabIndex = 93
        '
        'SudokuElement4x432
        '
        Me.SudokuElement4x432.BackColor = System.Drawing.Color.Gray
        Me.SudokuElement4x432.Location = New System.Drawing.Point(8, 224)
        Me.SudokuElement4x432.Name = "SudokuElement4x432"
        Me.SudokuElement4x432.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x432.Status = "0000000000000000"
        Me.SudokuElement4x432.TabIndex = 92
        '
        'SudokuElement4x433
        '
        Me.SudokuElement4x433.Location = New System.Drawing.Point(158, 805)
        Me.SudokuElement4x433.Name = "SudokuElement4x433"
        Me.SudokuElement4x433.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x433.Status = "0000000000000000"
        Me.SudokuElement4x433.TabIndex = 139
        '
        'SudokuElement4x434
        '
        Me.SudokuElement4x434.Location = New System.Drawing.Point(108, 805)
        Me.SudokuElement4x434.Name = "SudokuElement4x434"
        Me.SudokuElement4x434.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x434.Status = "0000000000000000"
        Me.SudokuElement4x434.TabIndex = 138
        '
        'SudokuElement4x435
        '
        Me.SudokuElement4x435.Location = New System.Drawing.Point(58, 805)
        Me.SudokuElement4x435.Name = "SudokuElement4x435"
        Me.SudokuElement4x435.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x435.Status = "0000000000000000"
        Me.SudokuElement4x435.TabIndex = 137
        '
        'SudokuElement4x436
        '
        Me.SudokuElement4x436.Location = New System.Drawing.Point(8, 805)
        Me.SudokuElement4x436.Name = "SudokuElement4x436"
        Me.SudokuElement4x436.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x436.Status = "0000000000000000"
        Me.SudokuElement4x436.TabIndex = 136
        '
        'SudokuElement4x437
        '
        Me.SudokuElement4x437.Location = New System.Drawing.Point(158, 756)
        Me.SudokuElement4x437.Name = "SudokuElement4x437"
        Me.SudokuElement4x437.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x437.Status = "0000000000000000"
        Me.SudokuElement4x437.TabIndex = 135
        '
        'SudokuElement4x438
        '
        Me.SudokuElement4x438.Location = New System.Drawing.Point(158, 706)
        Me.SudokuElement4x438.Name = "SudokuElement4x438"
        Me.SudokuElement4x438.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x438.Status = "0000000000000000"
        Me.SudokuElement4x438.TabIndex = 134
        '
        'SudokuElement4x439
        '
        Me.SudokuElement4x439.Location = New System.Drawing.Point(158, 656)
        Me.SudokuElement4x439.Name = "SudokuElement4x439"
        Me.SudokuElement4x439.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x439.Status = "0000000000000000"
        Me.SudokuElement4x439.TabIndex = 133
        '
        'SudokuElement4x440
        '
        Me.SudokuElement4x440.Location = New System.Drawing.Point(108, 756)
        Me.SudokuElement4x440.Name = "SudokuElement4x440"
        Me.SudokuElement4x440.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x440.Status = "0000000000000000"
        Me.SudokuElement4x440.TabIndex = 132
        '
        'SudokuElement4x441
        '
        Me.SudokuElement4x441.Location = New System.Drawing.Point(58, 756)
        Me.SudokuElement4x441.Name = "SudokuElement4x441"
        Me.SudokuElement4x441.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x441.Status = "0000000000000000"
        Me.SudokuElement4x441.TabIndex = 131
        '
        'SudokuElement4x442
        '
        Me.SudokuElement4x442.Location = New System.Drawing.Point(8, 756)
        Me.SudokuElement4x442.Name = "SudokuElement4x442"
        Me.SudokuElement4x442.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x442.Status = "0000000000000000"
        Me.SudokuElement4x442.TabIndex = 130
        '
        'SudokuElement4x443
        '
        Me.SudokuElement4x443.Location = New System.Drawing.Point(108, 706)
        Me.SudokuElement4x443.Name = "SudokuElement4x443"
        Me.SudokuElement4x443.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x443.Status = "0000000000000000"
        Me.SudokuElement4x443.TabIndex = 129
        '
        'SudokuElement4x444
        '
        Me.SudokuElement4x444.Location = New System.Drawing.Point(58, 706)
        Me.SudokuElement4x444.Name = "SudokuElement4x444"
        Me.SudokuElement4x444.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x444.Status = "0000000000000000"
        Me.SudokuElement4x444.TabIndex = 128
        '
        'SudokuElement4x445
        '
        Me.SudokuElement4x445.Location = New System.Drawing.Point(8, 706)
        Me.SudokuElement4x445.Name = "SudokuElement4x445"
        Me.SudokuElement4x445.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x445.Status = "0000000000000000"
        Me.SudokuElement4x445.TabIndex = 127
        '
        'SudokuElement4x446
        '
        Me.SudokuElement4x446.Location = New System.Drawing.Point(108, 656)
        Me.SudokuElement4x446.Name = "SudokuElement4x446"
        Me.SudokuElement4x446.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x446.Status = "0000000000000000"
        Me.SudokuElement4x446.TabIndex = 126
        '
        'SudokuElement4x447
        '
        Me.SudokuElement4x447.Location = New System.Drawing.Point(58, 656)
        Me.SudokuElement4x447.Name = "SudokuElement4x447"
        Me.SudokuElement4x447.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x447.Status = "0000000000000000"
        Me.SudokuElement4x447.TabIndex = 125
        '
        'SudokuElement4x448
        '
        Me.SudokuElement4x448.BackColor = System.Drawing.Color.Gray
        Me.SudokuElement4x448.Location = New System.Drawing.Point(8, 656)
        Me.SudokuElement4x448.Name = "SudokuElement4x448"
        Me.SudokuElement4x448.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x448.Status = "0000000000000000"
        Me.SudokuElement4x448.TabIndex = 124
        '
        'SudokuElement4x449
        '
        Me.SudokuElement4x449.Location = New System.Drawing.Point(158, 590)
        Me.SudokuElement4x449.Name = "SudokuElement4x449"
        Me.SudokuElement4x449.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x449.Status = "0000000000000000"
        Me.SudokuElement4x449.TabIndex = 123
        '
        'SudokuElement4x450
        '
        Me.SudokuElement4x450.Location = New System.Drawing.Point(108, 590)
        Me.SudokuElement4x450.Name = "SudokuElement4x450"
        Me.SudokuElement4x450.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x450.Status = "0000000000000000"
        Me.SudokuElement4x450.TabIndex = 122
        '
        'SudokuElement4x451
        '
        Me.SudokuElement4x451.Location = New System.Drawing.Point(58, 590)
        Me.SudokuElement4x451.Name = "SudokuElement4x451"
        Me.SudokuElement4x451.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x451.Status = "0000000000000000"
        Me.SudokuElement4x451.TabIndex = 121
        '
        'SudokuElement4x452
        '
        Me.SudokuElement4x452.Location = New System.Drawing.Point(8, 590)
        Me.SudokuElement4x452.Name = "SudokuElement4x452"
        Me.SudokuElement4x452.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x452.Status = "0000000000000000"
        Me.SudokuElement4x452.TabIndex = 120
        '
        'SudokuElement4x453
        '
        Me.SudokuElement4x453.Location = New System.Drawing.Point(158, 540)
        Me.SudokuElement4x453.Name = "SudokuElement4x453"
        Me.SudokuElement4x453.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x453.Status = "0000000000000000"
        Me.SudokuElement4x453.TabIndex = 119
        '
        'SudokuElement4x454
        '
        Me.SudokuElement4x454.Location = New System.Drawing.Point(158, 490)
        Me.SudokuElement4x454.Name = "SudokuElement4x454"
        Me.SudokuElement4x454.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x454.Status = "0000000000000000"
        Me.SudokuElement4x454.TabIndex = 118
        '
        'SudokuElement4x455
        '
        Me.SudokuElement4x455.Location = New System.Drawing.Point(158, 440)
        Me.SudokuElement4x455.Name = "SudokuElement4x455"
        Me.SudokuElement4x455.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x455.Status = "0000000000000000"
        Me.SudokuElement4x455.TabIndex = 117
        '
        'SudokuElement4x456
        '
        Me.SudokuElement4x456.Location = New System.Drawing.Point(108, 540)
        Me.SudokuElement4x456.Name = "SudokuElement4x456"
        Me.SudokuElement4x456.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x456.Status = "0000000000000000"
        Me.SudokuElement4x456.TabIndex = 116
        '
        'SudokuElement4x457
        '
        Me.SudokuElement4x457.Location = New System.Drawing.Point(58, 540)
        Me.SudokuElement4x457.Name = "SudokuElement4x457"
        Me.SudokuElement4x457.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x457.Status = "0000000000000000"
        Me.SudokuElement4x457.TabIndex = 115
        '
        'SudokuElement4x458
        '
        Me.SudokuElement4x458.Location = New System.Drawing.Point(8, 540)
        Me.SudokuElement4x458.Name = "SudokuElement4x458"
        Me.SudokuElement4x458.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x458.Status = "0000000000000000"
        Me.SudokuElement4x458.TabIndex = 114
        '
        'SudokuElement4x459
        '
        Me.SudokuElement4x459.Location = New System.Drawing.Point(108, 490)
        Me.SudokuElement4x459.Name = "SudokuElement4x459"
        Me.SudokuElement4x459.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x459.Status = "0000000000000000"
        Me.SudokuElement4x459.TabIndex = 113
        '
        'SudokuElement4x460
        '
        Me.SudokuElement4x460.Location = New System.Drawing.Point(58, 490)
        Me.SudokuElement4x460.Name = "SudokuElement4x460"
        Me.SudokuElement4x460.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x460.Status = "0000000000000000"
        Me.SudokuElement4x460.TabIndex = 112
        '
        'SudokuElement4x461
        '
        Me.SudokuElement4x461.Location = New System.Drawing.Point(8, 490)
        Me.SudokuElement4x461.Name = "SudokuElement4x461"
        Me.SudokuElement4x461.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x461.Status = "0000000000000000"
        Me.SudokuElement4x461.TabIndex = 111
        '
        'SudokuElement4x462
        '
        Me.SudokuElement4x462.Location = New System.Drawing.Point(108, 440)
        Me.SudokuElement4x462.Name = "SudokuElement4x462"
        Me.SudokuElement4x462.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x462.Status = "0000000000000000"
        Me.SudokuElement4x462.TabIndex = 110
        '
        'SudokuElement4x463
        '
        Me.SudokuElement4x463.Location = New System.Drawing.Point(58, 440)
        Me.SudokuElement4x463.Name = "SudokuElement4x463"
        Me.SudokuElement4x463.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x463.Status = "0000000000000000"
        Me.SudokuElement4x463.TabIndex = 109
        '
        'SudokuElement4x464
        '
        Me.SudokuElement4x464.BackColor = System.Drawing.Color.Gray
        Me.SudokuElement4x464.Location = New System.Drawing.Point(8, 440)
        Me.SudokuElement4x464.Name = "SudokuElement4x464"
        Me.SudokuElement4x464.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x464.Status = "0000000000000000"
        Me.SudokuElement4x464.TabIndex = 108
        '
        'SudokuElement4x465
        '
        Me.SudokuElement4x465.Location = New System.Drawing.Point(374, 805)
        Me.SudokuElement4x465.Name = "SudokuElement4x465"
        Me.SudokuElement4x465.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x465.Status = "0000000000000000"
        Me.SudokuElement4x465.TabIndex = 203
        '
        'SudokuElement4x466
        '
        Me.SudokuElement4x466.Location = New System.Drawing.Point(324, 805)
        Me.SudokuElement4x466.Name = "SudokuElement4x466"
        Me.SudokuElement4x466.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x466.Status = "0000000000000000"
        Me.SudokuElement4x466.TabIndex = 202
        '
        'SudokuElement4x467
        '
        Me.SudokuElement4x467.Location = New System.Drawing.Point(274, 805)
        Me.SudokuElement4x467.Name = "SudokuElement4x467"
        Me.SudokuElement4x467.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x467.Status = "0000000000000000"
        Me.SudokuElement4x467.TabIndex = 201
        '
        'SudokuElement4x468
        '
        Me.SudokuElement4x468.Location = New System.Drawing.Point(224, 805)
        Me.SudokuElement4x468.Name = "SudokuElement4x468"
        Me.SudokuElement4x468.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x468.Status = "0000000000000000"
        Me.SudokuElement4x468.TabIndex = 200
        '
        'SudokuElement4x469
        '
        Me.SudokuElement4x469.Location = New System.Drawing.Point(374, 756)
        Me.SudokuElement4x469.Name = "SudokuElement4x469"
        Me.SudokuElement4x469.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x469.Status = "0000000000000000"
        Me.SudokuElement4x469.TabIndex = 199
        '
        'SudokuElement4x470
        '
        Me.SudokuElement4x470.Location = New System.Drawing.Point(374, 706)
        Me.SudokuElement4x470.Name = "SudokuElement4x470"
        Me.SudokuElement4x470.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x470.Status = "0000000000000000"
        Me.SudokuElement4x470.TabIndex = 198
        '
        'SudokuElement4x471
        '
        Me.SudokuElement4x471.Location = New System.Drawing.Point(374, 656)
        Me.SudokuElement4x471.Name = "SudokuElement4x471"
        Me.SudokuElement4x471.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x471.Status = "0000000000000000"
        Me.SudokuElement4x471.TabIndex = 197
        '
        'SudokuElement4x472
        '
        Me.SudokuElement4x472.Location = New System.Drawing.Point(324, 756)
        Me.SudokuElement4x472.Name = "SudokuElement4x472"
        Me.SudokuElement4x472.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x472.Status = "0000000000000000"
        Me.SudokuElement4x472.TabIndex = 196
        '
        'SudokuElement4x473
        '
        Me.SudokuElement4x473.Location = New System.Drawing.Point(274, 756)
        Me.SudokuElement4x473.Name = "SudokuElement4x473"
        Me.SudokuElement4x473.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x473.Status = "0000000000000000"
        Me.SudokuElement4x473.TabIndex = 195
        '
        'SudokuElement4x474
        '
        Me.SudokuElement4x474.Location = New System.Drawing.Point(224, 756)
        Me.SudokuElement4x474.Name = "SudokuElement4x474"
        Me.SudokuElement4x474.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x474.Status = "0000000000000000"
        Me.SudokuElement4x474.TabIndex = 194
        '
        'SudokuElement4x475
        '
        Me.SudokuElement4x475.Location = New System.Drawing.Point(324, 706)
        Me.SudokuElement4x475.Name = "SudokuElement4x475"
        Me.SudokuElement4x475.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x475.Status = "0000000000000000"
        Me.SudokuElement4x475.TabIndex = 193
        '
        'SudokuElement4x476
        '
        Me.SudokuElement4x476.Location = New System.Drawing.Point(274, 706)
        Me.SudokuElement4x476.Name = "SudokuElement4x476"
        Me.SudokuElement4x476.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x476.Status = "0000000000000000"
        Me.SudokuElement4x476.TabIndex = 192
        '
        'SudokuElement4x477
        '
        Me.SudokuElement4x477.Location = New System.Drawing.Point(224, 706)
        Me.SudokuElement4x477.Name = "SudokuElement4x477"
        Me.SudokuElement4x477.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x477.Status = "0000000000000000"
        Me.SudokuElement4x477.TabIndex = 191
        '
        'SudokuElement4x478
        '
        Me.SudokuElement4x478.Location = New System.Drawing.Point(324, 656)
        Me.SudokuElement4x478.Name = "SudokuElement4x478"
        Me.SudokuElement4x478.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x478.Status = "0000000000000000"
        Me.SudokuElement4x478.TabIndex = 190
        '
        'SudokuElement4x479
        '
        Me.SudokuElement4x479.Location = New System.Drawing.Point(274, 656)
        Me.SudokuElement4x479.Name = "SudokuElement4x479"
        Me.SudokuElement4x479.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x479.Status = "0000000000000000"
        Me.SudokuElement4x479.TabIndex = 189
        '
        'SudokuElement4x480
        '
        Me.SudokuElement4x480.BackColor = System.Drawing.Color.Gray
        Me.SudokuElement4x480.Location = New System.Drawing.Point(224, 656)
        Me.SudokuElement4x480.Name = "SudokuElement4x480"
        Me.SudokuElement4x480.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x480.Status = "0000000000000000"
        Me.SudokuElement4x480.TabIndex = 188
        '
        'SudokuElement4x481
        '
        Me.SudokuElement4x481.Location = New System.Drawing.Point(374, 590)
        Me.SudokuElement4x481.Name = "SudokuElement4x481"
        Me.SudokuElement4x481.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x481.Status = "0000000000000000"
        Me.SudokuElement4x481.TabIndex = 187
        '
        'SudokuElement4x482
        '
        Me.SudokuElement4x482.Location = New System.Drawing.Point(324, 590)
        Me.SudokuElement4x482.Name = "SudokuElement4x482"
        Me.SudokuElement4x482.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x482.Status = "0000000000000000"
        Me.SudokuElement4x482.TabIndex = 186
        '
        'SudokuElement4x483
        '
        Me.SudokuElement4x483.Location = New System.Drawing.Point(274, 590)
        Me.SudokuElement4x483.Name = "SudokuElement4x483"
        Me.SudokuElement4x483.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x483.Status = "0000000000000000"
        Me.SudokuElement4x483.TabIndex = 185
        '
        'SudokuElement4x484
        '
        Me.SudokuElement4x484.Location = New System.Drawing.Point(224, 590)
        Me.SudokuElement4x484.Name = "SudokuElement4x484"
        Me.SudokuElement4x484.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x484.Status = "0000000000000000"
        Me.SudokuElement4x484.TabIndex = 184
        '
        'SudokuElement4x485
        '
        Me.SudokuElement4x485.Location = New System.Drawing.Point(374, 540)
        Me.SudokuElement4x485.Name = "SudokuElement4x485"
        Me.SudokuElement4x485.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x485.Status = "0000000000000000"
        Me.SudokuElement4x485.TabIndex = 183
        '
        'SudokuElement4x486
        '
        Me.SudokuElement4x486.Location = New System.Drawing.Point(374, 490)
        Me.SudokuElement4x486.Name = "SudokuElement4x486"
        Me.SudokuElement4x486.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x486.Status = "0000000000000000"
        Me.SudokuElement4x486.TabIndex = 182
        '
        'SudokuElement4x487
        '
        Me.SudokuElement4x487.Location = New System.Drawing.Point(374, 440)
        Me.SudokuElement4x487.Name = "SudokuElement4x487"
        Me.SudokuElement4x487.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x487.Status = "0000000000000000"
        Me.SudokuElement4x487.TabIndex = 181
        '
        'SudokuElement4x488
        '
        Me.SudokuElement4x488.Location = New System.Drawing.Point(324, 540)
        Me.SudokuElement4x488.Name = "SudokuElement4x488"
        Me.SudokuElement4x488.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x488.Status = "0000000000000000"
        Me.SudokuElement4x488.TabIndex = 180
        '
        'SudokuElement4x489
        '
        Me.SudokuElement4x489.Location = New System.Drawing.Point(274, 540)
        Me.SudokuElement4x489.Name = "SudokuElement4x489"
        Me.SudokuElement4x489.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x489.Status = "0000000000000000"
        Me.SudokuElement4x489.TabIndex = 179
        '
        'SudokuElement4x490
        '
        Me.SudokuElement4x490.Location = New System.Drawing.Point(224, 540)
        Me.SudokuElement4x490.Name = "SudokuElement4x490"
        Me.SudokuElement4x490.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x490.Status = "0000000000000000"
        Me.SudokuElement4x490.TabIndex = 178
        '
        'SudokuElement4x491
        '
        Me.SudokuElement4x491.Location = New System.Drawing.Point(324, 490)
        Me.SudokuElement4x491.Name = "SudokuElement4x491"
        Me.SudokuElement4x491.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x491.Status = "0000000000000000"
        Me.SudokuElement4x491.TabIndex = 177
        '
        'SudokuElement4x492
        '
        Me.SudokuElement4x492.Location = New System.Drawing.Point(274, 490)
        Me.SudokuElement4x492.Name = "SudokuElement4x492"
        Me.SudokuElement4x492.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x492.Status = "0000000000000000"
        Me.SudokuElement4x492.TabIndex = 176
        '
        'SudokuElement4x493
        '
        Me.SudokuElement4x493.Location = New System.Drawing.Point(224, 490)
        Me.SudokuElement4x493.Name = "SudokuElement4x493"
        Me.SudokuElement4x493.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x493.Status = "0000000000000000"
        Me.SudokuElement4x493.TabIndex = 175
        '
        'SudokuElement4x494
        '
        Me.SudokuElement4x494.Location = New System.Drawing.Point(324, 440)
        Me.SudokuElement4x494.Name = "SudokuElement4x494"
        Me.SudokuElement4x494.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x494.Status = "0000000000000000"
        Me.SudokuElement4x494.TabIndex = 174
        '
        'SudokuElement4x495
        '
        Me.SudokuElement4x495.Location = New System.Drawing.Point(274, 440)
        Me.SudokuElement4x495.Name = "SudokuElement4x495"
        Me.SudokuElement4x495.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x495.Status = "0000000000000000"
        Me.SudokuElement4x495.TabIndex = 173
        '
        'SudokuElement4x496
        '
        Me.SudokuElement4x496.BackColor = System.Drawing.Color.Gray
        Me.SudokuElement4x496.Location = New System.Drawing.Point(224, 440)
        Me.SudokuElement4x496.Name = "SudokuElement4x496"
        Me.SudokuElement4x496.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x496.Status = "0000000000000000"
        Me.SudokuElement4x496.TabIndex = 172
        '
        'SudokuElement4x497
        '
        Me.SudokuElement4x497.Location = New System.Drawing.Point(374, 374)
        Me.SudokuElement4x497.Name = "SudokuElement4x497"
        Me.SudokuElement4x497.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x497.Status = "0000000000000000"
        Me.SudokuElement4x497.TabIndex = 171
        '
        'SudokuElement4x498
        '
        Me.SudokuElement4x498.Location = New System.Drawing.Point(324, 374)
        Me.SudokuElement4x498.Name = "SudokuElement4x498"
        Me.SudokuElement4x498.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x498.Status = "0000000000000000"
        Me.SudokuElement4x498.TabIndex = 170
        '
        'SudokuElement4x499
        '
        Me.SudokuElement4x499.Location = New System.Drawing.Point(274, 374)
        Me.SudokuElement4x499.Name = "SudokuElement4x499"
        Me.SudokuElement4x499.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x499.Status = "0000000000000000"
        Me.SudokuElement4x499.TabIndex = 169
        '
        'SudokuElement4x4100
        '
        Me.SudokuElement4x4100.Location = New System.Drawing.Point(224, 374)
        Me.SudokuElement4x4100.Name = "SudokuElement4x4100"
        Me.SudokuElement4x4100.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4100.Status = "0000000000000000"
        Me.SudokuElement4x4100.TabIndex = 168
        '
        'SudokuElement4x4101
        '
        Me.SudokuElement4x4101.Location = New System.Drawing.Point(374, 324)
        Me.SudokuElement4x4101.Name = "SudokuElement4x4101"
        Me.SudokuElement4x4101.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4101.Status = "0000000000000000"
        Me.SudokuElement4x4101.TabIndex = 167
        '
        'SudokuElement4x4102
        '
        Me.SudokuElement4x4102.Location = New System.Drawing.Point(374, 274)
        Me.SudokuElement4x4102.Name = "SudokuElement4x4102"
        Me.SudokuElement4x4102.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4102.Status = "0000000000000000"
        Me.SudokuElement4x4102.TabIndex = 166
        '
        'SudokuElement4x4103
        '
        Me.SudokuElement4x4103.Location = New System.Drawing.Point(374, 224)
        Me.SudokuElement4x4103.Name = "SudokuElement4x4103"
        Me.SudokuElement4x4103.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4103.Status = "0000000000000000"
        Me.SudokuElement4x4103.TabIndex = 165
        '
        'SudokuElement4x4104
        '
        Me.SudokuElement4x4104.Location = New System.Drawing.Point(324, 324)
        Me.SudokuElement4x4104.Name = "SudokuElement4x4104"
        Me.SudokuElement4x4104.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4104.Status = "0000000000000000"
        Me.SudokuElement4x4104.TabIndex = 164
        '
        'SudokuElement4x4105
        '
        Me.SudokuElement4x4105.Location = New System.Drawing.Point(274, 324)
        Me.SudokuElement4x4105.Name = "SudokuElement4x4105"
        Me.SudokuElement4x4105.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4105.Status = "0000000000000000"
        Me.SudokuElement4x4105.TabIndex = 163
        '
        'SudokuElement4x4106
        '
        Me.SudokuElement4x4106.Location = New System.Drawing.Point(224, 324)
        Me.SudokuElement4x4106.Name = "SudokuElement4x4106"
        Me.SudokuElement4x4106.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4106.Status = "0000000000000000"
        Me.SudokuElement4x4106.TabIndex = 162
        '
        'SudokuElement4x4107
        '
        Me.SudokuElement4x4107.Location = New System.Drawing.Point(324, 274)
        Me.SudokuElement4x4107.Name = "SudokuElement4x4107"
        Me.SudokuElement4x4107.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4107.Status = "0000000000000000"
        Me.SudokuElement4x4107.TabIndex = 161
        '
        'SudokuElement4x4108
        '
        Me.SudokuElement4x4108.Location = New System.Drawing.Point(274, 274)
        Me.SudokuElement4x4108.Name = "SudokuElement4x4108"
        Me.SudokuElement4x4108.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4108.Status = "0000000000000000"
        Me.SudokuElement4x4108.TabIndex = 160
        '
        'SudokuElement4x4109
        '
        Me.SudokuElement4x4109.Location = New System.Drawing.Point(224, 274)
        Me.SudokuElement4x4109.Name = "SudokuElement4x4109"
        Me.SudokuElement4x4109.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4109.Status = "0000000000000000"
        Me.SudokuElement4x4109.TabIndex = 159
        '
        'SudokuElement4x4110
        '
        Me.SudokuElement4x4110.Location = New System.Drawing.Point(324, 224)
        Me.SudokuElement4x4110.Name = "SudokuElement4x4110"
        Me.SudokuElement4x4110.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4110.Status = "0000000000000000"
        Me.SudokuElement4x4110.TabIndex = 158
        '
        'SudokuElement4x4111
        '
        Me.SudokuElement4x4111.Location = New System.Drawing.Point(274, 224)
        Me.SudokuElement4x4111.Name = "SudokuElement4x4111"
        Me.SudokuElement4x4111.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4111.Status = "0000000000000000"
        Me.SudokuElement4x4111.TabIndex = 157
        '
        'SudokuElement4x4112
        '
        Me.SudokuElement4x4112.BackColor = System.Drawing.Color.Gray
        Me.SudokuElement4x4112.Location = New System.Drawing.Point(224, 224)
        Me.SudokuElement4x4112.Name = "SudokuElement4x4112"
        Me.SudokuElement4x4112.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4112.Status = "0000000000000000"
        Me.SudokuElement4x4112.TabIndex = 156
        '
        'SudokuElement4x4113
        '
        Me.SudokuElement4x4113.Location = New System.Drawing.Point(374, 158)
        Me.SudokuElement4x4113.Name = "SudokuElement4x4113"
        Me.SudokuElement4x4113.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4113.Status = "0000000000000000"
        Me.SudokuElement4x4113.TabIndex = 155
        '
        'SudokuElement4x4114
        '
        Me.SudokuElement4x4114.Location = New System.Drawing.Point(324, 158)
        Me.SudokuElement4x4114.Name = "SudokuElement4x4114"
        Me.SudokuElement4x4114.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4114.Status = "0000000000000000"
        Me.SudokuElement4x4114.TabIndex = 154
        '
        'SudokuElement4x4115
        '
        Me.SudokuElement4x4115.Location = New System.Drawing.Point(274, 158)
        Me.SudokuElement4x4115.Name = "SudokuElement4x4115"
        Me.SudokuElement4x4115.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4115.Status = "0000000000000000"
        Me.SudokuElement4x4115.TabIndex = 153
        '
        'SudokuElement4x4116
        '
        Me.SudokuElement4x4116.Location = New System.Drawing.Point(224, 158)
        Me.SudokuElement4x4116.Name = "SudokuElement4x4116"
        Me.SudokuElement4x4116.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4116.Status = "0000000000000000"
        Me.SudokuElement4x4116.TabIndex = 152
        '
        'SudokuElement4x4117
        '
        Me.SudokuElement4x4117.Location = New System.Drawing.Point(374, 108)
        Me.SudokuElement4x4117.Name = "SudokuElement4x4117"
        Me.SudokuElement4x4117.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4117.Status = "0000000000000000"
        Me.SudokuElement4x4117.TabIndex = 151
        '
        'SudokuElement4x4118
        '
        Me.SudokuElement4x4118.Location = New System.Drawing.Point(374, 58)
        Me.SudokuElement4x4118.Name = "SudokuElement4x4118"
        Me.SudokuElement4x4118.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4118.Status = "0000000000000000"
        Me.SudokuElement4x4118.TabIndex = 150
        '
        'SudokuElement4x4119
        '
        Me.SudokuElement4x4119.Location = New System.Drawing.Point(374, 8)
        Me.SudokuElement4x4119.Name = "SudokuElement4x4119"
        Me.SudokuElement4x4119.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4119.Status = "0000000000000000"
        Me.SudokuElement4x4119.TabIndex = 149
        '
        'SudokuElement4x4120
        '
        Me.SudokuElement4x4120.Location = New System.Drawing.Point(324, 108)
        Me.SudokuElement4x4120.Name = "SudokuElement4x4120"
        Me.SudokuElement4x4120.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4120.Status = "0000000000000000"
        Me.SudokuElement4x4120.TabIndex = 148
        '
        'SudokuElement4x4121
        '
        Me.SudokuElement4x4121.Location = New System.Drawing.Point(274, 108)
        Me.SudokuElement4x4121.Name = "SudokuElement4x4121"
        Me.SudokuElement4x4121.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4121.Status = "0000000000000000"
        Me.SudokuElement4x4121.TabIndex = 147
        '
        'SudokuElement4x4122
        '
        Me.SudokuElement4x4122.Location = New System.Drawing.Point(224, 108)
        Me.SudokuElement4x4122.Name = "SudokuElement4x4122"
        Me.SudokuElement4x4122.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4122.Status = "0000000000000000"
        Me.SudokuElement4x4122.TabIndex = 146
        '
        'SudokuElement4x4123
        '
        Me.SudokuElement4x4123.Location = New System.Drawing.Point(324, 58)
        Me.SudokuElement4x4123.Name = "SudokuElement4x4123"
        Me.SudokuElement4x4123.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4123.Status = "0000000000000000"
        Me.SudokuElement4x4123.TabIndex = 145
        '
        'SudokuElement4x4124
        '
        Me.SudokuElement4x4124.Location = New System.Drawing.Point(274, 58)
        Me.SudokuElement4x4124.Name = "SudokuElement4x4124"
        Me.SudokuElement4x4124.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4124.Status = "0000000000000000"
        Me.SudokuElement4x4124.TabIndex = 144
        '
        'SudokuElement4x4125
        '
        Me.SudokuElement4x4125.Location = New System.Drawing.Point(224, 58)
        Me.SudokuElement4x4125.Name = "SudokuElement4x4125"
        Me.SudokuElement4x4125.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4125.Status = "0000000000000000"
        Me.SudokuElement4x4125.TabIndex = 143
        '
        'SudokuElement4x4126
        '
        Me.SudokuElement4x4126.Location = New System.Drawing.Point(324, 8)
        Me.SudokuElement4x4126.Name = "SudokuElement4x4126"
        Me.SudokuElement4x4126.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4126.Status = "0000000000000000"
        Me.SudokuElement4x4126.TabIndex = 142
        '
        'SudokuElement4x4127
        '
        Me.SudokuElement4x4127.Location = New System.Drawing.Point(274, 8)
        Me.SudokuElement4x4127.Name = "SudokuElement4x4127"
        Me.SudokuElement4x4127.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4127.Status = "0000000000000000"
        Me.SudokuElement4x4127.TabIndex = 141
        '
        'SudokuElement4x4128
        '
        Me.SudokuElement4x4128.BackColor = System.Drawing.Color.Gray
        Me.SudokuElement4x4128.Location = New System.Drawing.Point(224, 8)
        Me.SudokuElement4x4128.Name = "SudokuElement4x4128"
        Me.SudokuElement4x4128.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4128.Status = "0000000000000000"
        Me.SudokuElement4x4128.TabIndex = 140
        '
        'SudokuElement4x4129
        '
        Me.SudokuElement4x4129.Location = New System.Drawing.Point(590, 805)
        Me.SudokuElement4x4129.Name = "SudokuElement4x4129"
        Me.SudokuElement4x4129.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4129.Status = "0000000000000000"
        Me.SudokuElement4x4129.TabIndex = 267
        '
        'SudokuElement4x4130
        '
        Me.SudokuElement4x4130.Location = New System.Drawing.Point(540, 805)
        Me.SudokuElement4x4130.Name = "SudokuElement4x4130"
        Me.SudokuElement4x4130.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4130.Status = "0000000000000000"
        Me.SudokuElement4x4130.TabIndex = 266
        '
        'SudokuElement4x4131
        '
        Me.SudokuElement4x4131.Location = New System.Drawing.Point(490, 805)
        Me.SudokuElement4x4131.Name = "SudokuElement4x4131"
        Me.SudokuElement4x4131.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4131.Status = "0000000000000000"
        Me.SudokuElement4x4131.TabIndex = 265
        '
        'SudokuElement4x4132
        '
        Me.SudokuElement4x4132.Location = New System.Drawing.Point(440, 805)
        Me.SudokuElement4x4132.Name = "SudokuElement4x4132"
        Me.SudokuElement4x4132.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4132.Status = "0000000000000000"
        Me.SudokuElement4x4132.TabIndex = 264
        '
        'SudokuElement4x4133
        '
        Me.SudokuElement4x4133.Location = New System.Drawing.Point(590, 756)
        Me.SudokuElement4x4133.Name = "SudokuElement4x4133"
        Me.SudokuElement4x4133.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4133.Status = "0000000000000000"
        Me.SudokuElement4x4133.TabIndex = 263
        '
        'SudokuElement4x4134
        '
        Me.SudokuElement4x4134.Location = New System.Drawing.Point(590, 706)
        Me.SudokuElement4x4134.Name = "SudokuElement4x4134"
        Me.SudokuElement4x4134.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4134.Status = "0000000000000000"
        Me.SudokuElement4x4134.TabIndex = 262
        '
        'SudokuElement4x4135
        '
        Me.SudokuElement4x4135.Location = New System.Drawing.Point(590, 656)
        Me.SudokuElement4x4135.Name = "SudokuElement4x4135"
        Me.SudokuElement4x4135.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4135.Status = "0000000000000000"
        Me.SudokuElement4x4135.TabIndex = 261
        '
        'SudokuElement4x4136
        '
        Me.SudokuElement4x4136.Location = New System.Drawing.Point(540, 756)
        Me.SudokuElement4x4136.Name = "SudokuElement4x4136"
        Me.SudokuElement4x4136.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4136.Status = "0000000000000000"
        Me.SudokuElement4x4136.TabIndex = 260
        '
        'SudokuElement4x4137
        '
        Me.SudokuElement4x4137.Location = New System.Drawing.Point(490, 756)
        Me.SudokuElement4x4137.Name = "SudokuElement4x4137"
        Me.SudokuElement4x4137.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4137.Status = "0000000000000000"
        Me.SudokuElement4x4137.TabIndex = 259
        '
        'SudokuElement4x4138
        '
        Me.SudokuElement4x4138.Location = New System.Drawing.Point(440, 756)
        Me.SudokuElement4x4138.Name = "SudokuElement4x4138"
        Me.SudokuElement4x4138.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4138.Status = "0000000000000000"
        Me.SudokuElement4x4138.TabIndex = 258
        '
        'SudokuElement4x4139
        '
        Me.SudokuElement4x4139.Location = New System.Drawing.Point(540, 706)
        Me.SudokuElement4x4139.Name = "SudokuElement4x4139"
        Me.SudokuElement4x4139.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4139.Status = "0000000000000000"
        Me.SudokuElement4x4139.TabIndex = 257
        '
        'SudokuElement4x4140
        '
        Me.SudokuElement4x4140.Location = New System.Drawing.Point(490, 706)
        Me.SudokuElement4x4140.Name = "SudokuElement4x4140"
        Me.SudokuElement4x4140.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4140.Status = "0000000000000000"
        Me.SudokuElement4x4140.TabIndex = 256
        '
        'SudokuElement4x4141
        '
        Me.SudokuElement4x4141.Location = New System.Drawing.Point(440, 706)
        Me.SudokuElement4x4141.Name = "SudokuElement4x4141"
        Me.SudokuElement4x4141.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4141.Status = "0000000000000000"
        Me.SudokuElement4x4141.TabIndex = 255
        '
        'SudokuElement4x4142
        '
        Me.SudokuElement4x4142.Location = New System.Drawing.Point(540, 656)
        Me.SudokuElement4x4142.Name = "SudokuElement4x4142"
        Me.SudokuElement4x4142.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4142.Status = "0000000000000000"
        Me.SudokuElement4x4142.TabIndex = 254
        '
        'SudokuElement4x4143
        '
        Me.SudokuElement4x4143.Location = New System.Drawing.Point(490, 656)
        Me.SudokuElement4x4143.Name = "SudokuElement4x4143"
        Me.SudokuElement4x4143.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4143.Status = "0000000000000000"
        Me.SudokuElement4x4143.TabIndex = 253
        '
        'SudokuElement4x4144
        '
        Me.SudokuElement4x4144.BackColor = System.Drawing.Color.Gray
        Me.SudokuElement4x4144.Location = New System.Drawing.Point(440, 656)
        Me.SudokuElement4x4144.Name = "SudokuElement4x4144"
        Me.SudokuElement4x4144.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4144.Status = "0000000000000000"
        Me.SudokuElement4x4144.TabIndex = 252
        '
        'SudokuElement4x4145
        '
        Me.SudokuElement4x4145.Location = New System.Drawing.Point(590, 590)
        Me.SudokuElement4x4145.Name = "SudokuElement4x4145"
        Me.SudokuElement4x4145.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4145.Status = "0000000000000000"
        Me.SudokuElement4x4145.TabIndex = 251
        '
        'SudokuElement4x4146
        '
        Me.SudokuElement4x4146.Location = New System.Drawing.Point(540, 590)
        Me.SudokuElement4x4146.Name = "SudokuElement4x4146"
        Me.SudokuElement4x4146.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4146.Status = "0000000000000000"
        Me.SudokuElement4x4146.TabIndex = 250
        '
        'SudokuElement4x4147
        '
        Me.SudokuElement4x4147.Location = New System.Drawing.Point(490, 590)
        Me.SudokuElement4x4147.Name = "SudokuElement4x4147"
        Me.SudokuElement4x4147.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4147.Status = "0000000000000000"
        Me.SudokuElement4x4147.TabIndex = 249
        '
        'SudokuElement4x4148
        '
        Me.SudokuElement4x4148.Location = New System.Drawing.Point(440, 590)
        Me.SudokuElement4x4148.Name = "SudokuElement4x4148"
        Me.SudokuElement4x4148.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4148.Status = "0000000000000000"
        Me.SudokuElement4x4148.TabIndex = 248
        '
        'SudokuElement4x4149
        '
        Me.SudokuElement4x4149.Location = New System.Drawing.Point(590, 540)
        Me.SudokuElement4x4149.Name = "SudokuElement4x4149"
        Me.SudokuElement4x4149.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4149.Status = "0000000000000000"
        Me.SudokuElement4x4149.TabIndex = 247
        '
        'SudokuElement4x4150
        '
        Me.SudokuElement4x4150.Location = New System.Drawing.Point(590, 490)
        Me.SudokuElement4x4150.Name = "SudokuElement4x4150"
        Me.SudokuElement4x4150.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4150.Status = "0000000000000000"
        Me.SudokuElement4x4150.TabIndex = 246
        '
        'SudokuElement4x4151
        '
        Me.SudokuElement4x4151.Location = New System.Drawing.Point(590, 440)
        Me.SudokuElement4x4151.Name = "SudokuElement4x4151"
        Me.SudokuElement4x4151.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4151.Status = "0000000000000000"
        Me.SudokuElement4x4151.TabIndex = 245
        '
        'SudokuElement4x4152
        '
        Me.SudokuElement4x4152.Location = New System.Drawing.Point(540, 540)
        Me.SudokuElement4x4152.Name = "SudokuElement4x4152"
        Me.SudokuElement4x4152.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4152.Status = "0000000000000000"
        Me.SudokuElement4x4152.TabIndex = 244
        '
        'SudokuElement4x4153
        '
        Me.SudokuElement4x4153.Location = New System.Drawing.Point(490, 540)
        Me.SudokuElement4x4153.Name = "SudokuElement4x4153"
        Me.SudokuElement4x4153.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4153.Status = "0000000000000000"
        Me.SudokuElement4x4153.TabIndex = 243
        '
        'SudokuElement4x4154
        '
        Me.SudokuElement4x4154.Location = New System.Drawing.Point(440, 540)
        Me.SudokuElement4x4154.Name = "SudokuElement4x4154"
        Me.SudokuElement4x4154.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4154.Status = "0000000000000000"
        Me.SudokuElement4x4154.TabIndex = 242
        '
        'SudokuElement4x4155
        '
        Me.SudokuElement4x4155.Location = New System.Drawing.Point(540, 490)
        Me.SudokuElement4x4155.Name = "SudokuElement4x4155"
        Me.SudokuElement4x4155.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4155.Status = "0000000000000000"
        Me.SudokuElement4x4155.TabIndex = 241
        '
        'SudokuElement4x4156
        '
        Me.SudokuElement4x4156.Location = New System.Drawing.Point(490, 490)
        Me.SudokuElement4x4156.Name = "SudokuElement4x4156"
        Me.SudokuElement4x4156.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4156.Status = "0000000000000000"
        Me.SudokuElement4x4156.TabIndex = 240
        '
        'SudokuElement4x4157
        '
        Me.SudokuElement4x4157.Location = New System.Drawing.Point(440, 490)
        Me.SudokuElement4x4157.Name = "SudokuElement4x4157"
        Me.SudokuElement4x4157.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4157.Status = "0000000000000000"
        Me.SudokuElement4x4157.TabIndex = 239
        '
        'SudokuElement4x4158
        '
        Me.SudokuElement4x4158.Location = New System.Drawing.Point(540, 440)
        Me.SudokuElement4x4158.Name = "SudokuElement4x4158"
        Me.SudokuElement4x4158.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4158.Status = "0000000000000000"
        Me.SudokuElement4x4158.TabIndex = 238
        '
        'SudokuElement4x4159
        '
        Me.SudokuElement4x4159.Location = New System.Drawing.Point(490, 440)
        Me.SudokuElement4x4159.Name = "SudokuElement4x4159"
        Me.SudokuElement4x4159.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4159.Status = "0000000000000000"
        Me.SudokuElement4x4159.TabIndex = 237
        '
        'SudokuElement4x4160
        '
        Me.SudokuElement4x4160.BackColor = System.Drawing.Color.Gray
        Me.SudokuElement4x4160.Location = New System.Drawing.Point(440, 440)
        Me.SudokuElement4x4160.Name = "SudokuElement4x4160"
        Me.SudokuElement4x4160.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4160.Status = "0000000000000000"
        Me.SudokuElement4x4160.TabIndex = 236
        '
        'SudokuElement4x4161
        '
        Me.SudokuElement4x4161.Location = New System.Drawing.Point(590, 374)
        Me.SudokuElement4x4161.Name = "SudokuElement4x4161"
        Me.SudokuElement4x4161.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4161.Status = "0000000000000000"
        Me.SudokuElement4x4161.TabIndex = 235
        '
        'SudokuElement4x4162
        '
        Me.SudokuElement4x4162.Location = New System.Drawing.Point(540, 374)
        Me.SudokuElement4x4162.Name = "SudokuElement4x4162"
        Me.SudokuElement4x4162.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4162.Status = "0000000000000000"
        Me.SudokuElement4x4162.TabIndex = 234
        '
        'SudokuElement4x4163
        '
        Me.SudokuElement4x4163.Location = New System.Drawing.Point(490, 374)
        Me.SudokuElement4x4163.Name = "SudokuElement4x4163"
        Me.SudokuElement4x4163.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4163.Status = "0000000000000000"
        Me.SudokuElement4x4163.TabIndex = 233
        '
        'SudokuElement4x4164
        '
        Me.SudokuElement4x4164.Location = New System.Drawing.Point(440, 374)
        Me.SudokuElement4x4164.Name = "SudokuElement4x4164"
        Me.SudokuElement4x4164.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4164.Status = "0000000000000000"
        Me.SudokuElement4x4164.TabIndex = 232
        '
        'SudokuElement4x4165
        '
        Me.SudokuElement4x4165.Location = New System.Drawing.Point(590, 324)
        Me.SudokuElement4x4165.Name = "SudokuElement4x4165"
        Me.SudokuElement4x4165.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4165.Status = "0000000000000000"
        Me.SudokuElement4x4165.TabIndex = 231
        '
        'SudokuElement4x4166
        '
        Me.SudokuElement4x4166.Location = New System.Drawing.Point(590, 274)
        Me.SudokuElement4x4166.Name = "SudokuElement4x4166"
        Me.SudokuElement4x4166.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4166.Status = "0000000000000000"
        Me.SudokuElement4x4166.TabIndex = 230
        '
        'SudokuElement4x4167
        '
        Me.SudokuElement4x4167.Location = New System.Drawing.Point(590, 224)
        Me.SudokuElement4x4167.Name = "SudokuElement4x4167"
        Me.SudokuElement4x4167.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4167.Status = "0000000000000000"
        Me.SudokuElement4x4167.TabIndex = 229
        '
        'SudokuElement4x4168
        '
        Me.SudokuElement4x4168.Location = New System.Drawing.Point(540, 324)
        Me.SudokuElement4x4168.Name = "SudokuElement4x4168"
        Me.SudokuElement4x4168.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4168.Status = "0000000000000000"
        Me.SudokuElement4x4168.TabIndex = 228
        '
        'SudokuElement4x4169
        '
        Me.SudokuElement4x4169.Location = New System.Drawing.Point(490, 324)
        Me.SudokuElement4x4169.Name = "SudokuElement4x4169"
        Me.SudokuElement4x4169.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4169.Status = "0000000000000000"
        Me.SudokuElement4x4169.TabIndex = 227
        '
        'SudokuElement4x4170
        '
        Me.SudokuElement4x4170.Location = New System.Drawing.Point(440, 324)
        Me.SudokuElement4x4170.Name = "SudokuElement4x4170"
        Me.SudokuElement4x4170.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4170.Status = "0000000000000000"
        Me.SudokuElement4x4170.TabIndex = 226
        '
        'SudokuElement4x4171
        '
        Me.SudokuElement4x4171.Location = New System.Drawing.Point(540, 274)
        Me.SudokuElement4x4171.Name = "SudokuElement4x4171"
        Me.SudokuElement4x4171.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4171.Status = "0000000000000000"
        Me.SudokuElement4x4171.TabIndex = 225
        '
        'SudokuElement4x4172
        '
        Me.SudokuElement4x4172.Location = New System.Drawing.Point(490, 274)
        Me.SudokuElement4x4172.Name = "SudokuElement4x4172"
        Me.SudokuElement4x4172.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4172.Status = "0000000000000000"
        Me.SudokuElement4x4172.TabIndex = 224
        '
        'SudokuElement4x4173
        '
        Me.SudokuElement4x4173.Location = New System.Drawing.Point(440, 274)
        Me.SudokuElement4x4173.Name = "SudokuElement4x4173"
        Me.SudokuElement4x4173.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4173.Status = "0000000000000000"
        Me.SudokuElement4x4173.TabIndex = 223
        '
        'SudokuElement4x4174
        '
        Me.SudokuElement4x4174.Location = New System.Drawing.Point(540, 224)
        Me.SudokuElement4x4174.Name = "SudokuElement4x4174"
        Me.SudokuElement4x4174.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4174.Status = "0000000000000000"
        Me.SudokuElement4x4174.TabIndex = 222
        '
        'SudokuElement4x4175
        '
        Me.SudokuElement4x4175.Location = New System.Drawing.Point(490, 224)
        Me.SudokuElement4x4175.Name = "SudokuElement4x4175"
        Me.SudokuElement4x4175.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4175.Status = "0000000000000000"
        Me.SudokuElement4x4175.TabIndex = 221
        '
        'SudokuElement4x4176
        '
        Me.SudokuElement4x4176.BackColor = System.Drawing.Color.Gray
        Me.SudokuElement4x4176.Location = New System.Drawing.Point(440, 224)
        Me.SudokuElement4x4176.Name = "SudokuElement4x4176"
        Me.SudokuElement4x4176.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4176.Status = "0000000000000000"
        Me.SudokuElement4x4176.TabIndex = 220
        '
        'SudokuElement4x4177
        '
        Me.SudokuElement4x4177.Location = New System.Drawing.Point(590, 158)
        Me.SudokuElement4x4177.Name = "SudokuElement4x4177"
        Me.SudokuElement4x4177.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4177.Status = "0000000000000000"
        Me.SudokuElement4x4177.TabIndex = 219
        '
        'SudokuElement4x4178
        '
        Me.SudokuElement4x4178.Location = New System.Drawing.Point(540, 158)
        Me.SudokuElement4x4178.Name = "SudokuElement4x4178"
        Me.SudokuElement4x4178.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4178.Status = "0000000000000000"
        Me.SudokuElement4x4178.TabIndex = 218
        '
        'SudokuElement4x4179
        '
        Me.SudokuElement4x4179.Location = New System.Drawing.Point(490, 158)
        Me.SudokuElement4x4179.Name = "SudokuElement4x4179"
        Me.SudokuElement4x4179.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4179.Status = "0000000000000000"
        Me.SudokuElement4x4179.TabIndex = 217
        '
        'SudokuElement4x4180
        '
        Me.SudokuElement4x4180.Location = New System.Drawing.Point(440, 158)
        Me.SudokuElement4x4180.Name = "SudokuElement4x4180"
        Me.SudokuElement4x4180.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4180.Status = "0000000000000000"
        Me.SudokuElement4x4180.TabIndex = 216
        '
        'SudokuElement4x4181
        '
        Me.SudokuElement4x4181.Location = New System.Drawing.Point(590, 108)
        Me.SudokuElement4x4181.Name = "SudokuElement4x4181"
        Me.SudokuElement4x4181.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4181.Status = "0000000000000000"
        Me.SudokuElement4x4181.TabIndex = 215
        '
        'SudokuElement4x4182
        '
        Me.SudokuElement4x4182.Location = New System.Drawing.Point(590, 58)
        Me.SudokuElement4x4182.Name = "SudokuElement4x4182"
        Me.SudokuElement4x4182.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4182.Status = "0000000000000000"
        Me.SudokuElement4x4182.TabIndex = 214
        '
        'SudokuElement4x4183
        '
        Me.SudokuElement4x4183.Location = New System.Drawing.Point(590, 8)
        Me.SudokuElement4x4183.Name = "SudokuElement4x4183"
        Me.SudokuElement4x4183.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4183.Status = "0000000000000000"
        Me.SudokuElement4x4183.TabIndex = 213
        '
        'SudokuElement4x4184
        '
        Me.SudokuElement4x4184.Location = New System.Drawing.Point(540, 108)
        Me.SudokuElement4x4184.Name = "SudokuElement4x4184"
        Me.SudokuElement4x4184.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4184.Status = "0000000000000000"
        Me.SudokuElement4x4184.TabIndex = 212
        '
        'SudokuElement4x4185
        '
        Me.SudokuElement4x4185.Location = New System.Drawing.Point(490, 108)
        Me.SudokuElement4x4185.Name = "SudokuElement4x4185"
        Me.SudokuElement4x4185.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4185.Status = "0000000000000000"
        Me.SudokuElement4x4185.TabIndex = 211
        '
        'SudokuElement4x4186
        '
        Me.SudokuElement4x4186.Location = New System.Drawing.Point(440, 108)
        Me.SudokuElement4x4186.Name = "SudokuElement4x4186"
        Me.SudokuElement4x4186.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4186.Status = "0000000000000000"
        Me.SudokuElement4x4186.TabIndex = 210
        '
        'SudokuElement4x4187
        '
        Me.SudokuElement4x4187.Location = New System.Drawing.Point(540, 58)
        Me.SudokuElement4x4187.Name = "SudokuElement4x4187"
        Me.SudokuElement4x4187.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4187.Status = "0000000000000000"
        Me.SudokuElement4x4187.TabIndex = 209
        '
        'SudokuElement4x4188
        '
        Me.SudokuElement4x4188.Location = New System.Drawing.Point(490, 58)
        Me.SudokuElement4x4188.Name = "SudokuElement4x4188"
        Me.SudokuElement4x4188.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4188.Status = "0000000000000000"
        Me.SudokuElement4x4188.TabIndex = 208
        '
        'SudokuElement4x4189
        '
        Me.SudokuElement4x4189.Location = New System.Drawing.Point(440, 58)
        Me.SudokuElement4x4189.Name = "SudokuElement4x4189"
        Me.SudokuElement4x4189.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4189.Status = "0000000000000000"
        Me.SudokuElement4x4189.TabIndex = 207
        '
        'SudokuElement4x4190
        '
        Me.SudokuElement4x4190.Location = New System.Drawing.Point(540, 8)
        Me.SudokuElement4x4190.Name = "SudokuElement4x4190"
        Me.SudokuElement4x4190.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4190.Status = "0000000000000000"
        Me.SudokuElement4x4190.TabIndex = 206
        '
        'SudokuElement4x4191
        '
        Me.SudokuElement4x4191.Location = New System.Drawing.Point(490, 8)
        Me.SudokuElement4x4191.Name = "SudokuElement4x4191"
        Me.SudokuElement4x4191.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4191.Status = "0000000000000000"
        Me.SudokuElement4x4191.TabIndex = 205
        '
        'SudokuElement4x4192
        '
        Me.SudokuElement4x4192.BackColor = System.Drawing.Color.Gray
        Me.SudokuElement4x4192.Location = New System.Drawing.Point(440, 8)
        Me.SudokuElement4x4192.Name = "SudokuElement4x4192"
        Me.SudokuElement4x4192.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4192.Status = "0000000000000000"
        Me.SudokuElement4x4192.TabIndex = 204
        '
        'SudokuElement4x4193
        '
        Me.SudokuElement4x4193.Location = New System.Drawing.Point(806, 805)
        Me.SudokuElement4x4193.Name = "SudokuElement4x4193"
        Me.SudokuElement4x4193.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4193.Status = "0000000000000000"
        Me.SudokuElement4x4193.TabIndex = 331
        '
        'SudokuElement4x4194
        '
        Me.SudokuElement4x4194.Location = New System.Drawing.Point(756, 805)
        Me.SudokuElement4x4194.Name = "SudokuElement4x4194"
        Me.SudokuElement4x4194.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4194.Status = "0000000000000000"
        Me.SudokuElement4x4194.TabIndex = 330
        '
        'SudokuElement4x4195
        '
        Me.SudokuElement4x4195.Location = New System.Drawing.Point(706, 805)
        Me.SudokuElement4x4195.Name = "SudokuElement4x4195"
        Me.SudokuElement4x4195.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4195.Status = "0000000000000000"
        Me.SudokuElement4x4195.TabIndex = 329
        '
        'SudokuElement4x4196
        '
        Me.SudokuElement4x4196.Location = New System.Drawing.Point(656, 805)
        Me.SudokuElement4x4196.Name = "SudokuElement4x4196"
        Me.SudokuElement4x4196.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4196.Status = "0000000000000000"
        Me.SudokuElement4x4196.TabIndex = 328
        '
        'SudokuElement4x4197
        '
        Me.SudokuElement4x4197.Location = New System.Drawing.Point(806, 756)
        Me.SudokuElement4x4197.Name = "SudokuElement4x4197"
        Me.SudokuElement4x4197.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4197.Status = "0000000000000000"
        Me.SudokuElement4x4197.TabIndex = 327
        '
        'SudokuElement4x4198
        '
        Me.SudokuElement4x4198.Location = New System.Drawing.Point(806, 706)
        Me.SudokuElement4x4198.Name = "SudokuElement4x4198"
        Me.SudokuElement4x4198.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4198.Status = "0000000000000000"
        Me.SudokuElement4x4198.TabIndex = 326
        '
        'SudokuElement4x4199
        '
        Me.SudokuElement4x4199.Location = New System.Drawing.Point(806, 656)
        Me.SudokuElement4x4199.Name = "SudokuElement4x4199"
        Me.SudokuElement4x4199.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4199.Status = "0000000000000000"
        Me.SudokuElement4x4199.TabIndex = 325
        '
        'SudokuElement4x4200
        '
        Me.SudokuElement4x4200.Location = New System.Drawing.Point(756, 756)
        Me.SudokuElement4x4200.Name = "SudokuElement4x4200"
        Me.SudokuElement4x4200.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4200.Status = "0000000000000000"
        Me.SudokuElement4x4200.TabIndex = 324
        '
        'SudokuElement4x4201
        '
        Me.SudokuElement4x4201.Location = New System.Drawing.Point(706, 756)
        Me.SudokuElement4x4201.Name = "SudokuElement4x4201"
        Me.SudokuElement4x4201.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4201.Status = "0000000000000000"
        Me.SudokuElement4x4201.TabIndex = 323
        '
        'SudokuElement4x4202
        '
        Me.SudokuElement4x4202.Location = New System.Drawing.Point(656, 756)
        Me.SudokuElement4x4202.Name = "SudokuElement4x4202"
        Me.SudokuElement4x4202.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4202.Status = "0000000000000000"
        Me.SudokuElement4x4202.TabIndex = 322
        '
        'SudokuElement4x4203
        '
        Me.SudokuElement4x4203.Location = New System.Drawing.Point(756, 706)
        Me.SudokuElement4x4203.Name = "SudokuElement4x4203"
        Me.SudokuElement4x4203.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4203.Status = "0000000000000000"
        Me.SudokuElement4x4203.TabIndex = 321
        '
        'SudokuElement4x4204
        '
        Me.SudokuElement4x4204.Location = New System.Drawing.Point(706, 706)
        Me.SudokuElement4x4204.Name = "SudokuElement4x4204"
        Me.SudokuElement4x4204.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4204.Status = "0000000000000000"
        Me.SudokuElement4x4204.TabIndex = 320
        '
        'SudokuElement4x4205
        '
        Me.SudokuElement4x4205.Location = New System.Drawing.Point(656, 706)
        Me.SudokuElement4x4205.Name = "SudokuElement4x4205"
        Me.SudokuElement4x4205.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4205.Status = "0000000000000000"
        Me.SudokuElement4x4205.TabIndex = 319
        '
        'SudokuElement4x4206
        '
        Me.SudokuElement4x4206.Location = New System.Drawing.Point(756, 656)
        Me.SudokuElement4x4206.Name = "SudokuElement4x4206"
        Me.SudokuElement4x4206.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4206.Status = "0000000000000000"
        Me.SudokuElement4x4206.TabIndex = 318
        '
        'SudokuElement4x4207
        '
        Me.SudokuElement4x4207.Location = New System.Drawing.Point(706, 656)
        Me.SudokuElement4x4207.Name = "SudokuElement4x4207"
        Me.SudokuElement4x4207.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4207.Status = "0000000000000000"
        Me.SudokuElement4x4207.TabIndex = 317
        '
        'SudokuElement4x4208
        '
        Me.SudokuElement4x4208.BackColor = System.Drawing.Color.Gray
        Me.SudokuElement4x4208.Location = New System.Drawing.Point(656, 656)
        Me.SudokuElement4x4208.Name = "SudokuElement4x4208"
        Me.SudokuElement4x4208.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4208.Status = "0000000000000000"
        Me.SudokuElement4x4208.TabIndex = 316
        '
        'SudokuElement4x4209
        '
        Me.SudokuElement4x4209.Location = New System.Drawing.Point(806, 590)
        Me.SudokuElement4x4209.Name = "SudokuElement4x4209"
        Me.SudokuElement4x4209.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4209.Status = "0000000000000000"
        Me.SudokuElement4x4209.TabIndex = 315
        '
        'SudokuElement4x4210
        '
        Me.SudokuElement4x4210.Location = New System.Drawing.Point(756, 590)
        Me.SudokuElement4x4210.Name = "SudokuElement4x4210"
        Me.SudokuElement4x4210.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4210.Status = "0000000000000000"
        Me.SudokuElement4x4210.TabIndex = 314
        '
        'SudokuElement4x4211
        '
        Me.SudokuElement4x4211.Location = New System.Drawing.Point(706, 590)
        Me.SudokuElement4x4211.Name = "SudokuElement4x4211"
        Me.SudokuElement4x4211.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4211.Status = "0000000000000000"
        Me.SudokuElement4x4211.TabIndex = 313
        '
        'SudokuElement4x4212
        '
        Me.SudokuElement4x4212.Location = New System.Drawing.Point(656, 590)
        Me.SudokuElement4x4212.Name = "SudokuElement4x4212"
        Me.SudokuElement4x4212.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4212.Status = "0000000000000000"
        Me.SudokuElement4x4212.TabIndex = 312
        '
        'SudokuElement4x4213
        '
        Me.SudokuElement4x4213.Location = New System.Drawing.Point(806, 540)
        Me.SudokuElement4x4213.Name = "SudokuElement4x4213"
        Me.SudokuElement4x4213.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4213.Status = "0000000000000000"
        Me.SudokuElement4x4213.TabIndex = 311
        '
        'SudokuElement4x4214
        '
        Me.SudokuElement4x4214.Location = New System.Drawing.Point(806, 490)
        Me.SudokuElement4x4214.Name = "SudokuElement4x4214"
        Me.SudokuElement4x4214.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4214.Status = "0000000000000000"
        Me.SudokuElement4x4214.TabIndex = 310
        '
        'SudokuElement4x4215
        '
        Me.SudokuElement4x4215.Location = New System.Drawing.Point(806, 440)
        Me.SudokuElement4x4215.Name = "SudokuElement4x4215"
        Me.SudokuElement4x4215.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4215.Status = "0000000000000000"
        Me.SudokuElement4x4215.TabIndex = 309
        '
        'SudokuElement4x4216
        '
        Me.SudokuElement4x4216.Location = New System.Drawing.Point(756, 540)
        Me.SudokuElement4x4216.Name = "SudokuElement4x4216"
        Me.SudokuElement4x4216.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4216.Status = "0000000000000000"
        Me.SudokuElement4x4216.TabIndex = 308
        '
        'SudokuElement4x4217
        '
        Me.SudokuElement4x4217.Location = New System.Drawing.Point(706, 540)
        Me.SudokuElement4x4217.Name = "SudokuElement4x4217"
        Me.SudokuElement4x4217.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4217.Status = "0000000000000000"
        Me.SudokuElement4x4217.TabIndex = 307
        '
        'SudokuElement4x4218
        '
        Me.SudokuElement4x4218.Location = New System.Drawing.Point(656, 540)
        Me.SudokuElement4x4218.Name = "SudokuElement4x4218"
        Me.SudokuElement4x4218.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4218.Status = "0000000000000000"
        Me.SudokuElement4x4218.TabIndex = 306
        '
        'SudokuElement4x4219
        '
        Me.SudokuElement4x4219.Location = New System.Drawing.Point(756, 490)
        Me.SudokuElement4x4219.Name = "SudokuElement4x4219"
        Me.SudokuElement4x4219.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4219.Status = "0000000000000000"
        Me.SudokuElement4x4219.TabIndex = 305
        '
        'SudokuElement4x4220
        '
        Me.SudokuElement4x4220.Location = New System.Drawing.Point(706, 490)
        Me.SudokuElement4x4220.Name = "SudokuElement4x4220"
        Me.SudokuElement4x4220.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4220.Status = "0000000000000000"
        Me.SudokuElement4x4220.TabIndex = 304
        '
        'SudokuElement4x4221
        '
        Me.SudokuElement4x4221.Location = New System.Drawing.Point(656, 490)
        Me.SudokuElement4x4221.Name = "SudokuElement4x4221"
        Me.SudokuElement4x4221.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4221.Status = "0000000000000000"
        Me.SudokuElement4x4221.TabIndex = 303
        '
        'SudokuElement4x4222
        '
        Me.SudokuElement4x4222.Location = New System.Drawing.Point(756, 440)
        Me.SudokuElement4x4222.Name = "SudokuElement4x4222"
        Me.SudokuElement4x4222.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4222.Status = "0000000000000000"
        Me.SudokuElement4x4222.TabIndex = 302
        '
        'SudokuElement4x4223
        '
        Me.SudokuElement4x4223.Location = New System.Drawing.Point(706, 440)
        Me.SudokuElement4x4223.Name = "SudokuElement4x4223"
        Me.SudokuElement4x4223.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4223.Status = "0000000000000000"
        Me.SudokuElement4x4223.TabIndex = 301
        '
        'SudokuElement4x4224
        '
        Me.SudokuElement4x4224.BackColor = System.Drawing.Color.Gray
        Me.SudokuElement4x4224.Location = New System.Drawing.Point(656, 440)
        Me.SudokuElement4x4224.Name = "SudokuElement4x4224"
        Me.SudokuElement4x4224.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4224.Status = "0000000000000000"
        Me.SudokuElement4x4224.TabIndex = 300
        '
        'SudokuElement4x4225
        '
        Me.SudokuElement4x4225.Location = New System.Drawing.Point(806, 374)
        Me.SudokuElement4x4225.Name = "SudokuElement4x4225"
        Me.SudokuElement4x4225.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4225.Status = "0000000000000000"
        Me.SudokuElement4x4225.TabIndex = 299
        '
        'SudokuElement4x4226
        '
        Me.SudokuElement4x4226.Location = New System.Drawing.Point(756, 374)
        Me.SudokuElement4x4226.Name = "SudokuElement4x4226"
        Me.SudokuElement4x4226.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4226.Status = "0000000000000000"
        Me.SudokuElement4x4226.TabIndex = 298
        '
        'SudokuElement4x4227
        '
        Me.SudokuElement4x4227.Location = New System.Drawing.Point(706, 374)
        Me.SudokuElement4x4227.Name = "SudokuElement4x4227"
        Me.SudokuElement4x4227.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4227.Status = "0000000000000000"
        Me.SudokuElement4x4227.TabIndex = 297
        '
        'SudokuElement4x4228
        '
        Me.SudokuElement4x4228.Location = New System.Drawing.Point(656, 374)
        Me.SudokuElement4x4228.Name = "SudokuElement4x4228"
        Me.SudokuElement4x4228.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4228.Status = "0000000000000000"
        Me.SudokuElement4x4228.TabIndex = 296
        '
        'SudokuElement4x4229
        '
        Me.SudokuElement4x4229.Location = New System.Drawing.Point(806, 324)
        Me.SudokuElement4x4229.Name = "SudokuElement4x4229"
        Me.SudokuElement4x4229.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4229.Status = "0000000000000000"
        Me.SudokuElement4x4229.TabIndex = 295
        '
        'SudokuElement4x4230
        '
        Me.SudokuElement4x4230.Location = New System.Drawing.Point(806, 274)
        Me.SudokuElement4x4230.Name = "SudokuElement4x4230"
        Me.SudokuElement4x4230.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4230.Status = "0000000000000000"
        Me.SudokuElement4x4230.TabIndex = 294
        '
        'SudokuElement4x4231
        '
        Me.SudokuElement4x4231.Location = New System.Drawing.Point(806, 224)
        Me.SudokuElement4x4231.Name = "SudokuElement4x4231"
        Me.SudokuElement4x4231.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4231.Status = "0000000000000000"
        Me.SudokuElement4x4231.TabIndex = 293
        '
        'SudokuElement4x4232
        '
        Me.SudokuElement4x4232.Location = New System.Drawing.Point(756, 324)
        Me.SudokuElement4x4232.Name = "SudokuElement4x4232"
        Me.SudokuElement4x4232.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4232.Status = "0000000000000000"
        Me.SudokuElement4x4232.TabIndex = 292
        '
        'SudokuElement4x4233
        '
        Me.SudokuElement4x4233.Location = New System.Drawing.Point(706, 324)
        Me.SudokuElement4x4233.Name = "SudokuElement4x4233"
        Me.SudokuElement4x4233.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4233.Status = "0000000000000000"
        Me.SudokuElement4x4233.TabIndex = 291
        '
        'SudokuElement4x4234
        '
        Me.SudokuElement4x4234.Location = New System.Drawing.Point(656, 324)
        Me.SudokuElement4x4234.Name = "SudokuElement4x4234"
        Me.SudokuElement4x4234.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4234.Status = "0000000000000000"
        Me.SudokuElement4x4234.TabIndex = 290
        '
        'SudokuElement4x4235
        '
        Me.SudokuElement4x4235.Location = New System.Drawing.Point(756, 274)
        Me.SudokuElement4x4235.Name = "SudokuElement4x4235"
        Me.SudokuElement4x4235.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4235.Status = "0000000000000000"
        Me.SudokuElement4x4235.TabIndex = 289
        '
        'SudokuElement4x4236
        '
        Me.SudokuElement4x4236.Location = New System.Drawing.Point(706, 274)
        Me.SudokuElement4x4236.Name = "SudokuElement4x4236"
        Me.SudokuElement4x4236.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4236.Status = "0000000000000000"
        Me.SudokuElement4x4236.TabIndex = 288
        '
        'SudokuElement4x4237
        '
        Me.SudokuElement4x4237.Location = New System.Drawing.Point(656, 274)
        Me.SudokuElement4x4237.Name = "SudokuElement4x4237"
        Me.SudokuElement4x4237.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4237.Status = "0000000000000000"
        Me.SudokuElement4x4237.TabIndex = 287
        '
        'SudokuElement4x4238
        '
        Me.SudokuElement4x4238.Location = New System.Drawing.Point(756, 224)
        Me.SudokuElement4x4238.Name = "SudokuElement4x4238"
        Me.SudokuElement4x4238.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4238.Status = "0000000000000000"
        Me.SudokuElement4x4238.TabIndex = 286
        '
        'SudokuElement4x4239
        '
        Me.SudokuElement4x4239.Location = New System.Drawing.Point(706, 224)
        Me.SudokuElement4x4239.Name = "SudokuElement4x4239"
        Me.SudokuElement4x4239.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4239.Status = "0000000000000000"
        Me.SudokuElement4x4239.TabIndex = 285
        '
        'SudokuElement4x4240
        '
        Me.SudokuElement4x4240.BackColor = System.Drawing.Color.Gray
        Me.SudokuElement4x4240.Location = New System.Drawing.Point(656, 224)
        Me.SudokuElement4x4240.Name = "SudokuElement4x4240"
        Me.SudokuElement4x4240.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4240.Status = "0000000000000000"
        Me.SudokuElement4x4240.TabIndex = 284
        '
        'SudokuElement4x4241
        '
        Me.SudokuElement4x4241.Location = New System.Drawing.Point(806, 158)
        Me.SudokuElement4x4241.Name = "SudokuElement4x4241"
        Me.SudokuElement4x4241.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4241.Status = "0000000000000000"
        Me.SudokuElement4x4241.TabIndex = 283
        '
        'SudokuElement4x4242
        '
        Me.SudokuElement4x4242.Location = New System.Drawing.Point(756, 158)
        Me.SudokuElement4x4242.Name = "SudokuElement4x4242"
        Me.SudokuElement4x4242.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4242.Status = "0000000000000000"
        Me.SudokuElement4x4242.TabIndex = 282
        '
        'SudokuElement4x4243
        '
        Me.SudokuElement4x4243.Location = New System.Drawing.Point(706, 158)
        Me.SudokuElement4x4243.Name = "SudokuElement4x4243"
        Me.SudokuElement4x4243.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4243.Status = "0000000000000000"
        Me.SudokuElement4x4243.TabIndex = 281
        '
        'SudokuElement4x4244
        '
        Me.SudokuElement4x4244.Location = New System.Drawing.Point(656, 158)
        Me.SudokuElement4x4244.Name = "SudokuElement4x4244"
        Me.SudokuElement4x4244.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4244.Status = "0000000000000000"
        Me.SudokuElement4x4244.TabIndex = 280
        '
        'SudokuElement4x4245
        '
        Me.SudokuElement4x4245.Location = New System.Drawing.Point(806, 108)
        Me.SudokuElement4x4245.Name = "SudokuElement4x4245"
        Me.SudokuElement4x4245.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4245.Status = "0000000000000000"
        Me.SudokuElement4x4245.TabIndex = 279
        '
        'SudokuElement4x4246
        '
        Me.SudokuElement4x4246.Location = New System.Drawing.Point(806, 58)
        Me.SudokuElement4x4246.Name = "SudokuElement4x4246"
        Me.SudokuElement4x4246.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4246.Status = "0000000000000000"
        Me.SudokuElement4x4246.TabIndex = 278
        '
        'SudokuElement4x4247
        '
        Me.SudokuElement4x4247.Location = New System.Drawing.Point(806, 8)
        Me.SudokuElement4x4247.Name = "SudokuElement4x4247"
        Me.SudokuElement4x4247.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4247.Status = "0000000000000000"
        Me.SudokuElement4x4247.TabIndex = 277
        '
        'SudokuElement4x4248
        '
        Me.SudokuElement4x4248.Location = New System.Drawing.Point(756, 108)
        Me.SudokuElement4x4248.Name = "SudokuElement4x4248"
        Me.SudokuElement4x4248.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4248.Status = "0000000000000000"
        Me.SudokuElement4x4248.TabIndex = 276
        '
        'SudokuElement4x4249
        '
        Me.SudokuElement4x4249.Location = New System.Drawing.Point(706, 108)
        Me.SudokuElement4x4249.Name = "SudokuElement4x4249"
        Me.SudokuElement4x4249.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4249.Status = "0000000000000000"
        Me.SudokuElement4x4249.TabIndex = 275
        '
        'SudokuElement4x4250
        '
        Me.SudokuElement4x4250.Location = New System.Drawing.Point(656, 108)
        Me.SudokuElement4x4250.Name = "SudokuElement4x4250"
        Me.SudokuElement4x4250.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4250.Status = "0000000000000000"
        Me.SudokuElement4x4250.TabIndex = 274
        '
        'SudokuElement4x4251
        '
        Me.SudokuElement4x4251.Location = New System.Drawing.Point(756, 58)
        Me.SudokuElement4x4251.Name = "SudokuElement4x4251"
        Me.SudokuElement4x4251.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4251.Status = "0000000000000000"
        Me.SudokuElement4x4251.TabIndex = 273
        '
        'SudokuElement4x4252
        '
        Me.SudokuElement4x4252.Location = New System.Drawing.Point(706, 58)
        Me.SudokuElement4x4252.Name = "SudokuElement4x4252"
        Me.SudokuElement4x4252.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4252.Status = "0000000000000000"
        Me.SudokuElement4x4252.TabIndex = 272
        '
        'SudokuElement4x4253
        '
        Me.SudokuElement4x4253.Location = New System.Drawing.Point(656, 58)
        Me.SudokuElement4x4253.Name = "SudokuElement4x4253"
        Me.SudokuElement4x4253.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4253.Status = "0000000000000000"
        Me.SudokuElement4x4253.TabIndex = 271
        '
        'SudokuElement4x4254
        '
        Me.SudokuElement4x4254.Location = New System.Drawing.Point(756, 8)
        Me.SudokuElement4x4254.Name = "SudokuElement4x4254"
        Me.SudokuElement4x4254.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4254.Status = "0000000000000000"
        Me.SudokuElement4x4254.TabIndex = 270
        '
        'SudokuElement4x4255
        '
        Me.SudokuElement4x4255.Location = New System.Drawing.Point(706, 8)
        Me.SudokuElement4x4255.Name = "SudokuElement4x4255"
        Me.SudokuElement4x4255.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4255.Status = "0000000000000000"
        Me.SudokuElement4x4255.TabIndex = 269
        '
        'SudokuElement4x4256
        '
        Me.SudokuElement4x4256.BackColor = System.Drawing.Color.Gray
        Me.SudokuElement4x4256.Location = New System.Drawing.Point(656, 8)
        Me.SudokuElement4x4256.Name = "SudokuElement4x4256"
        Me.SudokuElement4x4256.Size = New System.Drawing.Size(48, 48)
        Me.SudokuElement4x4256.Status = "0000000000000000"
        Me.SudokuElement4x4256.TabIndex = 268
        '
        'SudokuElement1x161
        '
        Me.SudokuElement1x161.BackColor = System.Drawing.SystemColors.Control
        Me.SudokuElement1x161.Location = New System.Drawing.Point(8, 864)
        Me.SudokuElement1x161.Name = "SudokuElement1x161"
        Me.SudokuElement1x161.Size = New System.Drawing.Size(512, 32)
        Me.SudokuElement1x161.TabIndex = 332
        '
        'TabellaRisolutivaSudoku
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(866, 904)
        Me.Controls.Add(Me.SudokuElement1x161)
        Me.Controls.Add(Me.SudokuElement4x4193)
        Me.Controls.Add(Me.SudokuElement4x4194)
        Me.Controls.Add(Me.SudokuElement4x4195)
        Me.Controls.Add(Me.SudokuElement4x4196)
        Me.Controls.Add(Me.SudokuElement4x4197)
        Me.Controls.Add(Me.SudokuElement4x4198)
        Me.Controls.Add(Me.SudokuElement4x4199)
        Me.Controls.Add(Me.SudokuElement4x4200)
        Me.Controls.Add(Me.SudokuElement4x4201)
        Me.Controls.Add(Me.SudokuElement4x4202)
        Me.Controls.Add(Me.SudokuElement4x4203)
        Me.Controls.Add(Me.SudokuElement4x4204)
        Me.Controls.Add(Me.SudokuElement4x4205)
        Me.Controls.Add(Me.SudokuElement4x4206)
        Me.Controls.Add(Me.SudokuElement4x4207)
        Me.Controls.Add(Me.SudokuElement4x4208)
        Me.Controls.Add(Me.SudokuElement4x4209)
        Me.Controls.Add(Me.SudokuElement4x4210)
        Me.Controls.Add(Me.SudokuElement4x4211)
        Me.Controls.Add(Me.SudokuElement4x4212)
        Me.Controls.Add(Me.SudokuElement4x4213)
        Me.Controls.Add(Me.SudokuElement4x4214)
        Me.Controls.Add(Me.SudokuElement4x4215)
        Me.Controls.Add(Me.SudokuElement4x4216)
        Me.Controls.Add(Me.SudokuElement4x4217)
        Me.Controls.Add(Me.SudokuElement4x4218)
        Me.Controls.Add(Me.SudokuElement4x4219)
        Me.Controls.Add(Me.SudokuElement4x4220)
        Me.Controls.Add(Me.SudokuElement4x4221)
        Me.Controls.Add(Me.SudokuElement4x4222)
        Me.Controls.Add(Me.SudokuElement4x4223)
        Me.Controls.Add(Me.SudokuElement4x4224)
        Me.Controls.Add(Me.SudokuElement4x4225)
        Me.Controls.Add(Me.SudokuElement4x4226)
        Me.Controls.Add(Me.SudokuElement4x4227)
        Me.Controls.Add(Me.SudokuElement4x4228)
        Me.Controls.Add(Me.SudokuElement4x4229)
        Me.Controls.Add(Me.SudokuElement4x4230)
        Me.Controls.Add(Me.SudokuElement4x4231)
        Me.Controls.Add(Me.SudokuElement4x4232)
        Me.Controls.Add(Me.SudokuElement4x4233)
        Me.Controls.Add(Me.SudokuElement4x4234)
        Me.Controls.Add(Me.SudokuElement4x4235)
        Me.Controls.Add(Me.SudokuElement4x4236)
        Me.Controls.Add(Me.SudokuElement4x4237)
        Me.Controls.Add(Me.SudokuElement4x4238)
        Me.Controls.Add(Me.SudokuElement4x4239)
        Me.Controls.Add(Me.SudokuElement4x4240)
        Me.Controls.Add(Me.SudokuElement4x4241)
        Me.Controls.Add(Me.SudokuElement4x4242)
        Me.Controls.Add(Me.SudokuElement4x4243)
        Me.Controls.Add(Me.SudokuElement4x4244)
        Me.Controls.Add(Me.SudokuElement4x4245)
        Me.Controls.Add(Me.SudokuElement4x4246)
        Me.Controls.Add(Me.SudokuElement4x4247)
        Me.Controls.Add(Me.SudokuElement4x4248)
        Me.Controls.Add(Me.SudokuElement4x4249)
        Me.Controls.Add(Me.SudokuElement4x4250)
        Me.Controls.Add(Me.SudokuElement4x4251)
        Me.Controls.Add(Me.SudokuElement4x4252)
        Me.Controls.Add(Me.SudokuElement4x4253)
        Me.Controls.Add(Me.SudokuElement4x4254)
        Me.Controls.Add(Me.SudokuElement4x4255)
        Me.Controls.Add(Me.SudokuElement4x4256)
        Me.Controls.Add(Me.SudokuElement4x4129)
        Me.Controls.Add(Me.SudokuElement4x4130)
        Me.Controls.Add(Me.SudokuElement4x4131)
        Me.Controls.Add(Me.SudokuElement4x4132)
        Me.Controls.Add(Me.SudokuElement4x4133)
        Me.Controls.Add(Me.SudokuElement4x4134)
        Me.Controls.Add(Me.SudokuElement4x4135)
        Me.Controls.Add(Me.SudokuElement4x4136)
        Me.Controls.Add(Me.SudokuElement4x4137)
        Me.Controls.Add(Me.SudokuElement4x4138)
        Me.Controls.Add(Me.SudokuElement4x4139)
        Me.Controls.Add(Me.SudokuElement4x4140)
        Me.Controls.Add(Me.SudokuElement4x4141)
        Me.Controls.Add(Me.SudokuElement4x4142)
        Me.Controls.Add(Me.SudokuElement4x4143)
        Me.Controls.Add(Me.SudokuElement4x4144)
        Me.Controls.Add(Me.SudokuElement4x4145)
        Me.Controls.Add(Me.SudokuElement4x4146)
        Me.Controls.Add(Me.SudokuElement4x4147)
        Me.Controls.Add(Me.SudokuElement4x4148)
        Me.Controls.Add(Me.SudokuElement4x4149)
        Me.Controls.Add(Me.SudokuElement4x4150)
        Me.Controls.Add(Me.SudokuElement4x4151)
        Me.Controls.Add(Me.SudokuElement4x4152)
        Me.Controls.Add(Me.SudokuElement4x4153)
        Me.Controls.Add(Me.SudokuElement4x4154)
        Me.Controls.Add(Me.SudokuElement4x4155)
        Me.Controls.Add(Me.SudokuElement4x4156)
        Me.Controls.Add(Me.SudokuElement4x4157)
        Me.Controls.Add(Me.SudokuElement4x4158)
        Me.Controls.Add(Me.SudokuElement4x4159)
        Me.Controls.Add(Me.SudokuElement4x4160)
        Me.Controls.Add(Me.SudokuElement4x4161)
        Me.Controls.Add(Me.SudokuElement4x4162)
        Me.Controls.Add(Me.SudokuElement4x4163)
        Me.Controls.Add(Me.SudokuElement4x4164)
        Me.Controls.Add(Me.SudokuElement4x4165)
        Me.Controls.Add(Me.SudokuElement4x4166)
        Me.Controls.Add(Me.SudokuElement4x4167)
        Me.Controls.Add(Me.SudokuElement4x4168)
        Me.Controls.Add(Me.SudokuElement4x4169)
        Me.Controls.Add(Me.SudokuElement4x4170)
        Me.Controls.Add(Me.SudokuElement4x4171)
        Me.Controls.Add(Me.SudokuElement4x4172)
        Me.Controls.Add(Me.SudokuElement4x4173)
        Me.Controls.Add(Me.SudokuElement4x4174)
        Me.Controls.Add(Me.SudokuElement4x4175)
        Me.Controls.Add(Me.SudokuElement4x4176)
        Me.Controls.Add(Me.SudokuElement4x4177)
        Me.Controls.Add(Me.SudokuElement4x4178)
        Me.Controls.Add(Me.SudokuElement4x4179)
        Me.Controls.Add(Me.SudokuElement4x4180)
        Me.Controls.Add(Me.SudokuElement4x4181)
        Me.Controls.Add(Me.SudokuElement4x4182)
        Me.Controls.Add(Me.SudokuElement4x4183)
        Me.Controls.Add(Me.SudokuElement4x4184)
        Me.Controls.Add(Me.SudokuElement4x4185)
        Me.Controls.Add(Me.SudokuElement4x4186)
        Me.Controls.Add(Me.SudokuElement4x4187)
        Me.Controls.Add(Me.SudokuElement4x4188)
        Me.Controls.Add(Me.SudokuElement4x4189)
        Me.Controls.Add(Me.SudokuElement4x4190)
        Me.Controls.Add(Me.SudokuElement4x4191)
        Me.Controls.Add(Me.SudokuElement4x4192)
        Me.Controls.Add(Me.SudokuElement4x465)
        Me.Controls.Add(Me.SudokuElement4x466)
        Me.Controls.Add(Me.SudokuElement4x467)
        Me.Controls.Add(Me.SudokuElement4x468)
        Me.Controls.Add(Me.SudokuElement4x469)
        Me.Controls.Add(Me.SudokuElement4x470)
        Me.Controls.Add(Me.SudokuElement4x471)
        Me.Controls.Add(Me.SudokuElement4x472)
        Me.Controls.Add(Me.SudokuElement4x473)
        Me.Controls.Add(Me.SudokuElement4x474)
        Me.Controls.Add(Me.SudokuElement4x475)
        Me.Controls.Add(Me.SudokuElement4x476)
        Me.Controls.Add(Me.SudokuElement4x477)
        Me.Controls.Add(Me.SudokuElement4x478)
        Me.Controls.Add(Me.SudokuElement4x479)
        Me.Controls.Add(Me.SudokuElement4x480)
        Me.Controls.Add(Me.SudokuElement4x481)
        Me.Controls.Add(Me.SudokuElement4x482)
        Me.Controls.Add(Me.SudokuElement4x483)
        Me.Controls.Add(Me.SudokuElement4x484)
        Me.Controls.Add(Me.SudokuElement4x485)
        Me.Controls.Add(Me.SudokuElement4x486)
        Me.Controls.Add(Me.SudokuElement4x487)
        Me.Controls.Add(Me.SudokuElement4x488)
        Me.Controls.Add(Me.SudokuElement4x489)
        Me.Controls.Add(Me.SudokuElement4x490)
        Me.Controls.Add(Me.SudokuElement4x491)
        Me.Controls.Add(Me.SudokuElement4x492)
        Me.Controls.Add(Me.SudokuElement4x493)
        Me.Controls.Add(Me.SudokuElement4x494)
        Me.Controls.Add(Me.SudokuElement4x495)
        Me.Controls.Add(Me.SudokuElement4x496)
        Me.Controls.Add(Me.SudokuElement4x497)
        Me.Controls.Add(Me.SudokuElement4x498)
        Me.Controls.Add(Me.SudokuElement4x499)
        Me.Controls.Add(Me.SudokuElement4x4100)
        Me.Controls.Add(Me.SudokuElement4x4101)
        Me.Controls.Add(Me.SudokuElement4x4102)
        Me.Controls.Add(Me.SudokuElement4x4103)
        Me.Controls.Add(Me.SudokuElement4x4104)
        Me.Controls.Add(Me.SudokuElement4x4105)
        Me.Controls.Add(Me.SudokuElement4x4106)
        Me.Controls.Add(Me.SudokuElement4x4107)
        Me.Controls.Add(Me.SudokuElement4x4108)
        Me.Controls.Add(Me.SudokuElement4x4109)
        Me.Controls.Add(Me.SudokuElement4x4110)
        Me.Controls.Add(Me.SudokuElement4x4111)
        Me.Controls.Add(Me.SudokuElement4x4112)
        Me.Controls.Add(Me.SudokuElement4x4113)
        Me.Controls.Add(Me.SudokuElement4x4114)
        Me.Controls.Add(Me.SudokuElement4x4115)
        Me.Controls.Add(Me.SudokuElement4x4116)
        Me.Controls.Add(Me.SudokuElement4x4117)
        Me.Controls.Add(Me.SudokuElement4x4118)
        Me.Controls.Add(Me.SudokuElement4x4119)
        Me.Controls.Add(Me.SudokuElement4x4120)
        Me.Controls.Add(Me.SudokuElement4x4121)
        Me.Controls.Add(Me.SudokuElement4x4122)
        Me.Controls.Add(Me.SudokuElement4x4123)
        Me.Controls.Add(Me.SudokuElement4x4124)
        Me.Controls.Add(Me.SudokuElement4x4125)
        Me.Controls.Add(Me.SudokuElement4x4126)
        Me.Controls.Add(Me.SudokuElement4x4127)
        Me.Controls.Add(Me.SudokuElement4x4128)
        Me.Controls.Add(Me.SudokuElement4x433)
        Me.Controls.Add(Me.SudokuElement4x434)
        Me.Controls.Add(Me.SudokuElement4x435)
        Me.Controls.Add(Me.SudokuElement4x436)
        Me.Controls.Add(Me.SudokuElement4x437)
        Me.Controls.Add(Me.SudokuElement4x438)
        Me.Controls.Add(Me.SudokuElement4x439)
        Me.Controls.Add(Me.SudokuElement4x440)
        Me.Controls.Add(Me.SudokuElement4x441)
        Me.Controls.Add(Me.SudokuElement4x442)
        Me.Controls.Add(Me.SudokuElement4x443)
        Me.Controls.Add(Me.SudokuElement4x444)
        Me.Controls.Add(Me.SudokuElement4x445)
        Me.Controls.Add(Me.SudokuElement4x446)
        Me.Controls.Add(Me.SudokuElement4x447)
        Me.Controls.Add(Me.SudokuElement4x448)
        Me.Controls.Add(Me.SudokuElement4x449)
        Me.Controls.Add(Me.SudokuElement4x450)
        Me.Controls.Add(Me.SudokuElement4x451)
        Me.Controls.Add(Me.SudokuElement4x452)
        Me.Controls.Add(Me.SudokuElement4x453)
        Me.Controls.Add(Me.SudokuElement4x454)
        Me.Controls.Add(Me.SudokuElement4x455)
        Me.Controls.Add(Me.SudokuElement4x456)
        Me.Controls.Add(Me.SudokuElement4x457)
        Me.Controls.Add(Me.SudokuElement4x458)
        Me.Controls.Add(Me.SudokuElement4x459)
        Me.Controls.Add(Me.SudokuElement4x460)
        Me.Controls.Add(Me.SudokuElement4x461)
        Me.Controls.Add(Me.SudokuElement4x462)
        Me.Controls.Add(Me.SudokuElement4x463)
        Me.Controls.Add(Me.SudokuElement4x464)
        Me.Controls.Add(Me.SudokuElement4x417)
        Me.Controls.Add(Me.SudokuElement4x418)
        Me.Controls.Add(Me.SudokuElement4x419)
        Me.Controls.Add(Me.SudokuElement4x420)
        Me.Controls.Add(Me.SudokuElement4x421)
        Me.Controls.Add(Me.SudokuElement4x422)
        Me.Controls.Add(Me.SudokuElement4x423)
        Me.Controls.Add(Me.SudokuElement4x424)
        Me.Controls.Add(Me.SudokuElement4x425)
        Me.Controls.Add(Me.SudokuElement4x426)
        Me.Controls.Add(Me.SudokuElement4x427)
        Me.Controls.Add(Me.SudokuElement4x428)
        Me.Controls.Add(Me.SudokuElement4x429)
        Me.Controls.Add(Me.SudokuElement4x430)
        Me.Controls.Add(Me.SudokuElement4x431)
        Me.Controls.Add(Me.SudokuElement4x432)
        Me.Controls.Add(Me.SudokuElement4x413)
        Me.Controls.Add(Me.SudokuElement4x414)
        Me.Controls.Add(Me.SudokuElement4x415)
        Me.Controls.Add(Me.SudokuElement4x416)
        Me.Controls.Add(Me.SudokuElement4x410)
        Me.Controls.Add(Me.SudokuElement4x411)
        Me.Controls.Add(Me.SudokuElement4x412)
        Me.Controls.Add(Me.B_load)
        Me.Controls.Add(Me.B_save)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.SudokuElement4x49)
        Me.Controls.Add(Me.SudokuElement4x48)
        Me.Controls.Add(Me.SudokuElement4x47)
        Me.Controls.Add(Me.SudokuElement4x46)
        Me.Controls.Add(Me.SudokuElement4x45)
        Me.Controls.Add(Me.SudokuElement4x44)
        Me.Controls.Add(Me.SudokuElement4x43)
        Me.Controls.Add(Me.SudokuElement4x42)
        Me.Controls.Add(Me.SudokuElement4x41)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "TabellaRisolutivaSudoku"
        Me.Text = "Sudoku Minato 16 v1.04    10-giu-2007     by obmelor.it"
        Me.ResumeLayout(False)

    End Sub
End Class
