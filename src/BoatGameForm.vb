<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class BoatGameForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The class carries the DesignerGenerated attribute, so the Windows Forms designer may rewrite
    ''' these declarations when the form is edited in it. Game logic placed in this part can be lost
    ''' that way. Components starts as Nothing and nothing in this part assigns it, so code that
    ''' disposes through it has to allow for Nothing.
    ''' </summary>
    Private Components As System.ComponentModel.IContainer
    ''' <summary>
    ''' The readout labels are Friend, so any code in the same assembly can read or set their Text,
    ''' but code outside the assembly cannot. Each field is Nothing until a Label is assigned to it;
    ''' reading Text before then throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents PromptScoreLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' ScoreLabel sits at (625, 12), 60 by 20, on the same row as PromptScoreLabel. The prompt's
    ''' 90-pixel width from x = 530 ends at 620, which leaves a 5-pixel gap. InitializeComponent
    ''' gives ScoreLabel no Text, so whatever it shows comes from code that sets Text after the form
    ''' is built.
    ''' </summary>
    Friend WithEvents ScoreLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' PromptWaterLabel is the second readout row at y = 37, 25 pixels below the score row, so with
    ''' 20-pixel-high labels there are 5 pixels between rows. Its Text "Water:" is fixed in
    ''' InitializeComponent, unlike the WaterLabel beside it.
    ''' </summary>
    Friend WithEvents PromptWaterLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' WaterLabel at (625, 37) is, like ScoreLabel and BoatLabel, given no Text during
    ''' construction. Text is a String, so any count shown here has to be turned into text by the
    ''' code that updates it and parsed back if read as a number.
    ''' </summary>
    Friend WithEvents WaterLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' AntiGravityLabel is the only value readout that InitializeComponent fills, with the string
    ''' "0". Code that reads it as a number must convert it; CInt(AntiGravityLabel.Text) gives 0 at
    ''' start. That conversion throws an InvalidCastException if Text is later set to something that
    ''' is not numeric.
    ''' </summary>
    Friend WithEvents AntiGravityLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' PromptAntiGravityLabel is declared after AntiGravityLabel but created and added to Controls
    ''' before it. Neither order affects where it appears, which comes only from its Location (530,
    ''' 62). "Anti-Gravity:" is the longest prompt text and shares the same 90-pixel width as the
    ''' other three prompts.
    ''' </summary>
    Friend WithEvents PromptAntiGravityLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' BoatLabel is the fourth value slot at (625, 87) and starts without Text. Its bottom edge at
    ''' y = 107 leaves 23 pixels before the Up button at y = 130.
    ''' </summary>
    Friend WithEvents BoatLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' PromptBoatLabel completes the readout column, whose rows step by 25 pixels: 12, 37, 62, 87.
    ''' A fifth row on the same step would sit at y = 112 and end at 132, overlapping the Up button
    ''' that starts at y = 130, so such a row needs the buttons placed lower.
    ''' </summary>
    Friend WithEvents PromptBoatLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' The four steering buttons are declared WithEvents, so a Handles clause on another method
    ''' binds to the field, not to one Button object. Assigning a new Button to the field detaches
    ''' those handlers from the old button and attaches them to the new one. Renaming a field
    ''' breaks, at compile time, every Handles clause that names it.
    ''' </summary>
    Friend WithEvents LeftButton As System.Windows.Forms.Button
    ''' <summary>
    ''' RightButton shares y = 165 with LeftButton: Left spans x 530 to 590 and Right spans 630 to
    ''' 690. The Up and Down buttons at x = 580 cover 580 to 640 above and below that gap, which
    ''' forms a cross. Right's far edge at 690 stays inside the 702-pixel client width.
    ''' </summary>
    Friend WithEvents RightButton As System.Windows.Forms.Button
    ''' <summary>
    ''' DownButton at (580, 200) ends at y = 230, 20 pixels above LegendLabel at y = 250. The
    ''' buttons are created in the order Left, Right, Up, Down but added to Controls as Up, Left,
    ''' Right, Down. No two of them overlap, so neither order changes what is drawn.
    ''' </summary>
    Friend WithEvents DownButton As System.Windows.Forms.Button
    ''' <summary>
    ''' UpButton is centred over the Left/Right pair. The midpoint of Left's left edge 530 and
    ''' Right's right edge 690 is (530 + 690) / 2 = 610, and Up spans 580 to 640, whose midpoint is
    ''' also 610. DownButton uses the same x, so Up and Down line up vertically.
    ''' </summary>
    Friend WithEvents UpButton As System.Windows.Forms.Button
    ''' <summary>
    ''' GameLabel1 to GameLabel625 are 625 labels, one for each cell of the 25 by 25 grid (25 × 25 =
    ''' 625). They are declared out of numeric order: 75 down to 51, 25 down to 1, 26 to 50, then 76
    ''' to 625. Declaration order does not place them; position and stacking come from each label's
    ''' properties and the order it is added to the form. There is no array or collection over them
    ''' here, so the number is only part of the name and a cell is reached by its field name.
    ''' </summary>
    Friend WithEvents GameLabel75 As System.Windows.Forms.Label
    ''' <summary>
    ''' For GameLabel74, n - 1 = 73, so the row is 73 \ 25 = 2 and the column is 73 Mod 25 = 23.
    ''' That puts the cell at x = 12 + 23 × 20 = 472 and y = 12 + 2 × 20 = 52. The declarations from
    ''' here down to GameLabel51 run backwards along that third row.
    ''' </summary>
    Friend WithEvents GameLabel74 As System.Windows.Forms.Label
    Friend WithEvents GameLabel73 As System.Windows.Forms.Label
    Friend WithEvents GameLabel72 As System.Windows.Forms.Label
    Friend WithEvents GameLabel71 As System.Windows.Forms.Label
    Friend WithEvents GameLabel70 As System.Windows.Forms.Label
    Friend WithEvents GameLabel69 As System.Windows.Forms.Label
    Friend WithEvents GameLabel68 As System.Windows.Forms.Label
    Friend WithEvents GameLabel67 As System.Windows.Forms.Label
    Friend WithEvents GameLabel66 As System.Windows.Forms.Label
    Friend WithEvents GameLabel65 As System.Windows.Forms.Label
    Friend WithEvents GameLabel64 As System.Windows.Forms.Label
    Friend WithEvents GameLabel63 As System.Windows.Forms.Label
    ''' <summary>
    ''' Cells are 20 by 20 and placed 20 apart, so each cell's FixedSingle border touches its
    ''' neighbours with no gap and no overlap. GameLabel63, at column 62 Mod 25 = 12, covers x 252
    ''' to 272, and GameLabel64 to its right starts at 272.
    ''' </summary>
    Friend WithEvents GameLabel62 As System.Windows.Forms.Label
    Friend WithEvents GameLabel61 As System.Windows.Forms.Label
    Friend WithEvents GameLabel60 As System.Windows.Forms.Label
    Friend WithEvents GameLabel59 As System.Windows.Forms.Label
    Friend WithEvents GameLabel58 As System.Windows.Forms.Label
    Friend WithEvents GameLabel57 As System.Windows.Forms.Label
    Friend WithEvents GameLabel56 As System.Windows.Forms.Label
    Friend WithEvents GameLabel55 As System.Windows.Forms.Label
    Friend WithEvents GameLabel54 As System.Windows.Forms.Label
    Friend WithEvents GameLabel53 As System.Windows.Forms.Label
    Friend WithEvents GameLabel52 As System.Windows.Forms.Label
    ''' <summary>
    ''' GameLabel51 is declared last in its block, yet it is leftmost in the third row: 50 \ 25 = 2
    ''' and 50 Mod 25 = 0 put it at (12, 52). The loop in InitializeComponent creates and adds cells
    ''' in ascending n, so it is added to Controls right after GameLabel50, not after GameLabel52.
    ''' </summary>
    Friend WithEvents GameLabel51 As System.Windows.Forms.Label
    ''' <summary>
    ''' The numbering drops from 51 to 25 here. Across the whole list, each number from 1 to 625 is
    ''' declared exactly once, and a duplicate name would not compile. A new field needs a name
    ''' outside that range.
    ''' </summary>
    Friend WithEvents GameLabel25 As System.Windows.Forms.Label
    ''' <summary>
    ''' GameLabel24 is in row 0 at column 23, at (472, 12). Horizontal neighbours differ by 1 and
    ''' vertical neighbours by 25, so the cell under it is GameLabel49 at (472, 32): 48 \ 25 = 1 and
    ''' 48 Mod 25 = 23.
    ''' </summary>
    Friend WithEvents GameLabel24 As System.Windows.Forms.Label
    Friend WithEvents GameLabel23 As System.Windows.Forms.Label
    Friend WithEvents GameLabel22 As System.Windows.Forms.Label
    Friend WithEvents GameLabel21 As System.Windows.Forms.Label
    Friend WithEvents GameLabel20 As System.Windows.Forms.Label
    Friend WithEvents GameLabel19 As System.Windows.Forms.Label
    Friend WithEvents GameLabel18 As System.Windows.Forms.Label
    Friend WithEvents GameLabel17 As System.Windows.Forms.Label
    Friend WithEvents GameLabel16 As System.Windows.Forms.Label
    Friend WithEvents GameLabel15 As System.Windows.Forms.Label
    Friend WithEvents GameLabel14 As System.Windows.Forms.Label
    ''' <summary>
    ''' GameLabel13 is the middle of the top row. 12 Mod 25 = 12 gives x = 12 + 12 × 20 = 252, the
    ''' same column as the grid's centre cell GameLabel313.
    ''' </summary>
    Friend WithEvents GameLabel13 As System.Windows.Forms.Label
    Friend WithEvents GameLabel12 As System.Windows.Forms.Label
    Friend WithEvents GameLabel11 As System.Windows.Forms.Label
    Friend WithEvents GameLabel10 As System.Windows.Forms.Label
    ''' <summary>
    ''' GameLabel9 and GameLabel10 are adjacent in row 0 at x = 172 and x = 192, although this list
    ''' declares 10 before 9. The loop builds each name with "GameLabel" &amp; n, which appends the
    ''' digits with no padding, so finding a field depends on its exact spelling and not on where it
    ''' is declared.
    ''' </summary>
    Friend WithEvents GameLabel9 As System.Windows.Forms.Label
    Friend WithEvents GameLabel8 As System.Windows.Forms.Label
    Friend WithEvents GameLabel7 As System.Windows.Forms.Label
    Friend WithEvents GameLabel6 As System.Windows.Forms.Label
    Friend WithEvents GameLabel5 As System.Windows.Forms.Label
    Friend WithEvents GameLabel4 As System.Windows.Forms.Label
    Friend WithEvents GameLabel3 As System.Windows.Forms.Label
    Friend WithEvents GameLabel2 As System.Windows.Forms.Label
    ''' <summary>
    ''' GameLabel1 is the top-left cell at (12, 12). It is the first control the loop creates and
    ''' adds, ahead of every other control InitializeComponent adds. The readouts and buttons are
    ''' created only after all 625 cells.
    ''' </summary>
    Friend WithEvents GameLabel1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The "- 1" in the placement formula keeps row boundaries right. For GameLabel26, 25 \ 25 = 1
    ''' and 25 Mod 25 = 0 give the start of row 1 at (12, 32). Using n directly would give
    ''' GameLabel25 that same row and column and push GameLabel26 one cell to the right.
    ''' </summary>
    Friend WithEvents GameLabel26 As System.Windows.Forms.Label
    Friend WithEvents GameLabel27 As System.Windows.Forms.Label
    Friend WithEvents GameLabel28 As System.Windows.Forms.Label
    Friend WithEvents GameLabel29 As System.Windows.Forms.Label
    Friend WithEvents GameLabel30 As System.Windows.Forms.Label
    Friend WithEvents GameLabel31 As System.Windows.Forms.Label
    Friend WithEvents GameLabel32 As System.Windows.Forms.Label
    Friend WithEvents GameLabel33 As System.Windows.Forms.Label
    Friend WithEvents GameLabel34 As System.Windows.Forms.Label
    Friend WithEvents GameLabel35 As System.Windows.Forms.Label
    Friend WithEvents GameLabel36 As System.Windows.Forms.Label
    Friend WithEvents GameLabel37 As System.Windows.Forms.Label
    ''' <summary>
    ''' \ is integer division and truncates. For GameLabel38, 37 \ 25 = 1, so y = 12 + 1 × 20 = 32.
    ''' With / instead, 37 / 25 would be 1.48, and the y position would fall between rows at 41.6.
    ''' </summary>
    Friend WithEvents GameLabel38 As System.Windows.Forms.Label
    Friend WithEvents GameLabel39 As System.Windows.Forms.Label
    Friend WithEvents GameLabel40 As System.Windows.Forms.Label
    Friend WithEvents GameLabel41 As System.Windows.Forms.Label
    Friend WithEvents GameLabel42 As System.Windows.Forms.Label
    Friend WithEvents GameLabel43 As System.Windows.Forms.Label
    Friend WithEvents GameLabel44 As System.Windows.Forms.Label
    Friend WithEvents GameLabel45 As System.Windows.Forms.Label
    Friend WithEvents GameLabel46 As System.Windows.Forms.Label
    Friend WithEvents GameLabel47 As System.Windows.Forms.Label
    Friend WithEvents GameLabel48 As System.Windows.Forms.Label
    Friend WithEvents GameLabel49 As System.Windows.Forms.Label
    ''' <summary>
    ''' GameLabel50 closes row 1 at column 24, x = 12 + 24 × 20 = 492. With its 20-pixel width the
    ''' grid's right edge is 512, which clears the readout column that starts at x = 530. Numbers 50
    ''' and 51 are consecutive but on different rows, as is every multiple of 25 and the number
    ''' after it.
    ''' </summary>
    Friend WithEvents GameLabel50 As System.Windows.Forms.Label
    ''' <summary>
    ''' From GameLabel76 to GameLabel625 the declarations follow numeric order. GameLabel76 starts
    ''' row 3: 75 \ 25 = 3 and 75 Mod 25 = 0 give (12, 72).
    ''' </summary>
    Friend WithEvents GameLabel76 As System.Windows.Forms.Label
    Friend WithEvents GameLabel77 As System.Windows.Forms.Label
    Friend WithEvents GameLabel78 As System.Windows.Forms.Label
    Friend WithEvents GameLabel79 As System.Windows.Forms.Label
    Friend WithEvents GameLabel80 As System.Windows.Forms.Label
    Friend WithEvents GameLabel81 As System.Windows.Forms.Label
    Friend WithEvents GameLabel82 As System.Windows.Forms.Label
    Friend WithEvents GameLabel83 As System.Windows.Forms.Label
    Friend WithEvents GameLabel84 As System.Windows.Forms.Label
    Friend WithEvents GameLabel85 As System.Windows.Forms.Label
    Friend WithEvents GameLabel86 As System.Windows.Forms.Label
    Friend WithEvents GameLabel87 As System.Windows.Forms.Label
    Friend WithEvents GameLabel88 As System.Windows.Forms.Label
    Friend WithEvents GameLabel89 As System.Windows.Forms.Label
    Friend WithEvents GameLabel90 As System.Windows.Forms.Label
    Friend WithEvents GameLabel91 As System.Windows.Forms.Label
    Friend WithEvents GameLabel92 As System.Windows.Forms.Label
    Friend WithEvents GameLabel93 As System.Windows.Forms.Label
    Friend WithEvents GameLabel94 As System.Windows.Forms.Label
    Friend WithEvents GameLabel95 As System.Windows.Forms.Label
    Friend WithEvents GameLabel96 As System.Windows.Forms.Label
    Friend WithEvents GameLabel97 As System.Windows.Forms.Label
    Friend WithEvents GameLabel98 As System.Windows.Forms.Label
    Friend WithEvents GameLabel99 As System.Windows.Forms.Label
    Friend WithEvents GameLabel100 As System.Windows.Forms.Label
    Friend WithEvents GameLabel101 As System.Windows.Forms.Label
    Friend WithEvents GameLabel102 As System.Windows.Forms.Label
    ''' <summary>
    ''' InitializeComponent finds each cell by the string "GameLabel" &amp; n, which for n = 103 is
    ''' "GameLabel103", and looks it up with GetProperty using only Instance and NonPublic. If
    ''' GameLabel103 is renamed or made Public, that lookup returns Nothing, and calling SetValue on
    ''' it throws a NullReferenceException partway through building the form.
    ''' </summary>
    Friend WithEvents GameLabel103 As System.Windows.Forms.Label
    Friend WithEvents GameLabel104 As System.Windows.Forms.Label
    Friend WithEvents GameLabel105 As System.Windows.Forms.Label
    Friend WithEvents GameLabel106 As System.Windows.Forms.Label
    Friend WithEvents GameLabel107 As System.Windows.Forms.Label
    Friend WithEvents GameLabel108 As System.Windows.Forms.Label
    Friend WithEvents GameLabel109 As System.Windows.Forms.Label
    Friend WithEvents GameLabel110 As System.Windows.Forms.Label
    Friend WithEvents GameLabel111 As System.Windows.Forms.Label
    Friend WithEvents GameLabel112 As System.Windows.Forms.Label
    Friend WithEvents GameLabel113 As System.Windows.Forms.Label
    Friend WithEvents GameLabel114 As System.Windows.Forms.Label
    Friend WithEvents GameLabel115 As System.Windows.Forms.Label
    Friend WithEvents GameLabel116 As System.Windows.Forms.Label
    Friend WithEvents GameLabel117 As System.Windows.Forms.Label
    Friend WithEvents GameLabel118 As System.Windows.Forms.Label
    Friend WithEvents GameLabel119 As System.Windows.Forms.Label
    Friend WithEvents GameLabel120 As System.Windows.Forms.Label
    Friend WithEvents GameLabel121 As System.Windows.Forms.Label
    Friend WithEvents GameLabel122 As System.Windows.Forms.Label
    Friend WithEvents GameLabel123 As System.Windows.Forms.Label
    Friend WithEvents GameLabel124 As System.Windows.Forms.Label
    Friend WithEvents GameLabel125 As System.Windows.Forms.Label
    Friend WithEvents GameLabel126 As System.Windows.Forms.Label
    Friend WithEvents GameLabel127 As System.Windows.Forms.Label
    Friend WithEvents GameLabel128 As System.Windows.Forms.Label
    Friend WithEvents GameLabel129 As System.Windows.Forms.Label
    Friend WithEvents GameLabel130 As System.Windows.Forms.Label
    Friend WithEvents GameLabel131 As System.Windows.Forms.Label
    Friend WithEvents GameLabel132 As System.Windows.Forms.Label
    ''' <summary>
    ''' Because the cell fields are Friend, other code in the assembly can assign a different Label
    ''' to GameLabel133. That replaces only the field's reference; the Label first added to Controls
    ''' stays on the form and keeps being drawn.
    ''' </summary>
    Friend WithEvents GameLabel133 As System.Windows.Forms.Label
    Friend WithEvents GameLabel134 As System.Windows.Forms.Label
    Friend WithEvents GameLabel135 As System.Windows.Forms.Label
    Friend WithEvents GameLabel136 As System.Windows.Forms.Label
    Friend WithEvents GameLabel137 As System.Windows.Forms.Label
    Friend WithEvents GameLabel138 As System.Windows.Forms.Label
    Friend WithEvents GameLabel139 As System.Windows.Forms.Label
    Friend WithEvents GameLabel140 As System.Windows.Forms.Label
    Friend WithEvents GameLabel141 As System.Windows.Forms.Label
    Friend WithEvents GameLabel142 As System.Windows.Forms.Label
    Friend WithEvents GameLabel143 As System.Windows.Forms.Label
    Friend WithEvents GameLabel144 As System.Windows.Forms.Label
    Friend WithEvents GameLabel145 As System.Windows.Forms.Label
    Friend WithEvents GameLabel146 As System.Windows.Forms.Label
    Friend WithEvents GameLabel147 As System.Windows.Forms.Label
    Friend WithEvents GameLabel148 As System.Windows.Forms.Label
    Friend WithEvents GameLabel149 As System.Windows.Forms.Label
    Friend WithEvents GameLabel150 As System.Windows.Forms.Label
    Friend WithEvents GameLabel151 As System.Windows.Forms.Label
    Friend WithEvents GameLabel152 As System.Windows.Forms.Label
    ''' <summary>
    ''' GetProperty, not GetField, finds these names because a WithEvents declaration is exposed as
    ''' a property. SetValue therefore goes through that property's setter, where WithEvents
    ''' attaches Handles-bound methods, so a cell stored this way gets them just as a direct
    ''' assignment to GameLabel153 would.
    ''' </summary>
    Friend WithEvents GameLabel153 As System.Windows.Forms.Label
    Friend WithEvents GameLabel154 As System.Windows.Forms.Label
    Friend WithEvents GameLabel155 As System.Windows.Forms.Label
    Friend WithEvents GameLabel156 As System.Windows.Forms.Label
    Friend WithEvents GameLabel157 As System.Windows.Forms.Label
    Friend WithEvents GameLabel158 As System.Windows.Forms.Label
    Friend WithEvents GameLabel159 As System.Windows.Forms.Label
    Friend WithEvents GameLabel160 As System.Windows.Forms.Label
    Friend WithEvents GameLabel161 As System.Windows.Forms.Label
    Friend WithEvents GameLabel162 As System.Windows.Forms.Label
    Friend WithEvents GameLabel163 As System.Windows.Forms.Label
    Friend WithEvents GameLabel164 As System.Windows.Forms.Label
    Friend WithEvents GameLabel165 As System.Windows.Forms.Label
    Friend WithEvents GameLabel166 As System.Windows.Forms.Label
    Friend WithEvents GameLabel167 As System.Windows.Forms.Label
    Friend WithEvents GameLabel168 As System.Windows.Forms.Label
    Friend WithEvents GameLabel169 As System.Windows.Forms.Label
    Friend WithEvents GameLabel170 As System.Windows.Forms.Label
    Friend WithEvents GameLabel171 As System.Windows.Forms.Label
    Friend WithEvents GameLabel172 As System.Windows.Forms.Label
    Friend WithEvents GameLabel173 As System.Windows.Forms.Label
    Friend WithEvents GameLabel174 As System.Windows.Forms.Label
    Friend WithEvents GameLabel175 As System.Windows.Forms.Label
    Friend WithEvents GameLabel176 As System.Windows.Forms.Label
    Friend WithEvents GameLabel177 As System.Windows.Forms.Label
    Friend WithEvents GameLabel178 As System.Windows.Forms.Label
    ''' <summary>
    ''' Going from a position back to a number reverses the placement: n = row × 25 + column + 1.
    ''' Row 7, column 3 gives 7 × 25 + 3 + 1 = 179. GameLabel179 sits at x = 12 + 3 × 20 = 72 and y
    ''' = 12 + 7 × 20 = 152.
    ''' </summary>
    Friend WithEvents GameLabel179 As System.Windows.Forms.Label
    Friend WithEvents GameLabel180 As System.Windows.Forms.Label
    Friend WithEvents GameLabel181 As System.Windows.Forms.Label
    Friend WithEvents GameLabel182 As System.Windows.Forms.Label
    Friend WithEvents GameLabel183 As System.Windows.Forms.Label
    Friend WithEvents GameLabel184 As System.Windows.Forms.Label
    Friend WithEvents GameLabel185 As System.Windows.Forms.Label
    Friend WithEvents GameLabel186 As System.Windows.Forms.Label
    Friend WithEvents GameLabel187 As System.Windows.Forms.Label
    Friend WithEvents GameLabel188 As System.Windows.Forms.Label
    Friend WithEvents GameLabel189 As System.Windows.Forms.Label
    Friend WithEvents GameLabel190 As System.Windows.Forms.Label
    Friend WithEvents GameLabel191 As System.Windows.Forms.Label
    Friend WithEvents GameLabel192 As System.Windows.Forms.Label
    Friend WithEvents GameLabel193 As System.Windows.Forms.Label
    Friend WithEvents GameLabel194 As System.Windows.Forms.Label
    Friend WithEvents GameLabel195 As System.Windows.Forms.Label
    Friend WithEvents GameLabel196 As System.Windows.Forms.Label
    Friend WithEvents GameLabel197 As System.Windows.Forms.Label
    Friend WithEvents GameLabel198 As System.Windows.Forms.Label
    Friend WithEvents GameLabel199 As System.Windows.Forms.Label
    Friend WithEvents GameLabel200 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each row starts at n = 25k + 1 for k = 0 to 24. For k = 8 that is GameLabel201: 200 \ 25 = 8
    ''' and 200 Mod 25 = 0 put it at (12, 172).
    ''' </summary>
    Friend WithEvents GameLabel201 As System.Windows.Forms.Label
    Friend WithEvents GameLabel202 As System.Windows.Forms.Label
    Friend WithEvents GameLabel203 As System.Windows.Forms.Label
    Friend WithEvents GameLabel204 As System.Windows.Forms.Label
    Friend WithEvents GameLabel205 As System.Windows.Forms.Label
    Friend WithEvents GameLabel206 As System.Windows.Forms.Label
    Friend WithEvents GameLabel207 As System.Windows.Forms.Label
    Friend WithEvents GameLabel208 As System.Windows.Forms.Label
    Friend WithEvents GameLabel209 As System.Windows.Forms.Label
    Friend WithEvents GameLabel210 As System.Windows.Forms.Label
    Friend WithEvents GameLabel211 As System.Windows.Forms.Label
    Friend WithEvents GameLabel212 As System.Windows.Forms.Label
    Friend WithEvents GameLabel213 As System.Windows.Forms.Label
    Friend WithEvents GameLabel214 As System.Windows.Forms.Label
    Friend WithEvents GameLabel215 As System.Windows.Forms.Label
    Friend WithEvents GameLabel216 As System.Windows.Forms.Label
    Friend WithEvents GameLabel217 As System.Windows.Forms.Label
    Friend WithEvents GameLabel218 As System.Windows.Forms.Label
    Friend WithEvents GameLabel219 As System.Windows.Forms.Label
    Friend WithEvents GameLabel220 As System.Windows.Forms.Label
    Friend WithEvents GameLabel221 As System.Windows.Forms.Label
    Friend WithEvents GameLabel222 As System.Windows.Forms.Label
    Friend WithEvents GameLabel223 As System.Windows.Forms.Label
    Friend WithEvents GameLabel224 As System.Windows.Forms.Label
    Friend WithEvents GameLabel225 As System.Windows.Forms.Label
    Friend WithEvents GameLabel226 As System.Windows.Forms.Label
    Friend WithEvents GameLabel227 As System.Windows.Forms.Label
    Friend WithEvents GameLabel228 As System.Windows.Forms.Label
    Friend WithEvents GameLabel229 As System.Windows.Forms.Label
    Friend WithEvents GameLabel230 As System.Windows.Forms.Label
    Friend WithEvents GameLabel231 As System.Windows.Forms.Label
    Friend WithEvents GameLabel232 As System.Windows.Forms.Label
    Friend WithEvents GameLabel233 As System.Windows.Forms.Label
    Friend WithEvents GameLabel234 As System.Windows.Forms.Label
    Friend WithEvents GameLabel235 As System.Windows.Forms.Label
    Friend WithEvents GameLabel236 As System.Windows.Forms.Label
    Friend WithEvents GameLabel237 As System.Windows.Forms.Label
    Friend WithEvents GameLabel238 As System.Windows.Forms.Label
    Friend WithEvents GameLabel239 As System.Windows.Forms.Label
    Friend WithEvents GameLabel240 As System.Windows.Forms.Label
    Friend WithEvents GameLabel241 As System.Windows.Forms.Label
    Friend WithEvents GameLabel242 As System.Windows.Forms.Label
    Friend WithEvents GameLabel243 As System.Windows.Forms.Label
    Friend WithEvents GameLabel244 As System.Windows.Forms.Label
    Friend WithEvents GameLabel245 As System.Windows.Forms.Label
    Friend WithEvents GameLabel246 As System.Windows.Forms.Label
    Friend WithEvents GameLabel247 As System.Windows.Forms.Label
    Friend WithEvents GameLabel248 As System.Windows.Forms.Label
    Friend WithEvents GameLabel249 As System.Windows.Forms.Label
    Friend WithEvents GameLabel250 As System.Windows.Forms.Label
    Friend WithEvents GameLabel251 As System.Windows.Forms.Label
    Friend WithEvents GameLabel252 As System.Windows.Forms.Label
    Friend WithEvents GameLabel253 As System.Windows.Forms.Label
    Friend WithEvents GameLabel254 As System.Windows.Forms.Label
    Friend WithEvents GameLabel255 As System.Windows.Forms.Label
    Friend WithEvents GameLabel256 As System.Windows.Forms.Label
    Friend WithEvents GameLabel257 As System.Windows.Forms.Label
    Friend WithEvents GameLabel258 As System.Windows.Forms.Label
    Friend WithEvents GameLabel259 As System.Windows.Forms.Label
    Friend WithEvents GameLabel260 As System.Windows.Forms.Label
    Friend WithEvents GameLabel261 As System.Windows.Forms.Label
    Friend WithEvents GameLabel262 As System.Windows.Forms.Label
    Friend WithEvents GameLabel263 As System.Windows.Forms.Label
    Friend WithEvents GameLabel264 As System.Windows.Forms.Label
    Friend WithEvents GameLabel265 As System.Windows.Forms.Label
    Friend WithEvents GameLabel266 As System.Windows.Forms.Label
    Friend WithEvents GameLabel267 As System.Windows.Forms.Label
    Friend WithEvents GameLabel268 As System.Windows.Forms.Label
    Friend WithEvents GameLabel269 As System.Windows.Forms.Label
    Friend WithEvents GameLabel270 As System.Windows.Forms.Label
    Friend WithEvents GameLabel271 As System.Windows.Forms.Label
    Friend WithEvents GameLabel272 As System.Windows.Forms.Label
    Friend WithEvents GameLabel273 As System.Windows.Forms.Label
    Friend WithEvents GameLabel274 As System.Windows.Forms.Label
    Friend WithEvents GameLabel275 As System.Windows.Forms.Label
    Friend WithEvents GameLabel276 As System.Windows.Forms.Label
    Friend WithEvents GameLabel277 As System.Windows.Forms.Label
    Friend WithEvents GameLabel278 As System.Windows.Forms.Label
    Friend WithEvents GameLabel279 As System.Windows.Forms.Label
    Friend WithEvents GameLabel280 As System.Windows.Forms.Label
    Friend WithEvents GameLabel281 As System.Windows.Forms.Label
    Friend WithEvents GameLabel282 As System.Windows.Forms.Label
    Friend WithEvents GameLabel283 As System.Windows.Forms.Label
    Friend WithEvents GameLabel284 As System.Windows.Forms.Label
    Friend WithEvents GameLabel285 As System.Windows.Forms.Label
    Friend WithEvents GameLabel286 As System.Windows.Forms.Label
    Friend WithEvents GameLabel287 As System.Windows.Forms.Label
    Friend WithEvents GameLabel288 As System.Windows.Forms.Label
    Friend WithEvents GameLabel289 As System.Windows.Forms.Label
    Friend WithEvents GameLabel290 As System.Windows.Forms.Label
    Friend WithEvents GameLabel291 As System.Windows.Forms.Label
    Friend WithEvents GameLabel292 As System.Windows.Forms.Label
    Friend WithEvents GameLabel293 As System.Windows.Forms.Label
    Friend WithEvents GameLabel294 As System.Windows.Forms.Label
    Friend WithEvents GameLabel295 As System.Windows.Forms.Label
    Friend WithEvents GameLabel296 As System.Windows.Forms.Label
    Friend WithEvents GameLabel297 As System.Windows.Forms.Label
    Friend WithEvents GameLabel298 As System.Windows.Forms.Label
    Friend WithEvents GameLabel299 As System.Windows.Forms.Label
    ''' <summary>
    ''' Every multiple of 25 ends a row. For GameLabel300, 299 \ 25 = 11 and 299 Mod 25 = 24, so it
    ''' sits at (492, 232), and GameLabel301 wraps to (12, 252).
    ''' </summary>
    Friend WithEvents GameLabel300 As System.Windows.Forms.Label
    Friend WithEvents GameLabel301 As System.Windows.Forms.Label
    Friend WithEvents GameLabel302 As System.Windows.Forms.Label
    Friend WithEvents GameLabel303 As System.Windows.Forms.Label
    Friend WithEvents GameLabel304 As System.Windows.Forms.Label
    Friend WithEvents GameLabel305 As System.Windows.Forms.Label
    Friend WithEvents GameLabel306 As System.Windows.Forms.Label
    Friend WithEvents GameLabel307 As System.Windows.Forms.Label
    Friend WithEvents GameLabel308 As System.Windows.Forms.Label
    Friend WithEvents GameLabel309 As System.Windows.Forms.Label
    Friend WithEvents GameLabel310 As System.Windows.Forms.Label
    Friend WithEvents GameLabel311 As System.Windows.Forms.Label
    Friend WithEvents GameLabel312 As System.Windows.Forms.Label
    ''' <summary>
    ''' GameLabel313 is the exact centre of the grid. 312 \ 25 = 12 and 312 Mod 25 = 12 place it at
    ''' (252, 252), with 12 rows above and below it and 12 columns to each side.
    ''' </summary>
    Friend WithEvents GameLabel313 As System.Windows.Forms.Label
    Friend WithEvents GameLabel314 As System.Windows.Forms.Label
    Friend WithEvents GameLabel315 As System.Windows.Forms.Label
    Friend WithEvents GameLabel316 As System.Windows.Forms.Label
    Friend WithEvents GameLabel317 As System.Windows.Forms.Label
    Friend WithEvents GameLabel318 As System.Windows.Forms.Label
    Friend WithEvents GameLabel319 As System.Windows.Forms.Label
    Friend WithEvents GameLabel320 As System.Windows.Forms.Label
    Friend WithEvents GameLabel321 As System.Windows.Forms.Label
    Friend WithEvents GameLabel322 As System.Windows.Forms.Label
    Friend WithEvents GameLabel323 As System.Windows.Forms.Label
    Friend WithEvents GameLabel324 As System.Windows.Forms.Label
    Friend WithEvents GameLabel325 As System.Windows.Forms.Label
    Friend WithEvents GameLabel326 As System.Windows.Forms.Label
    Friend WithEvents GameLabel327 As System.Windows.Forms.Label
    Friend WithEvents GameLabel328 As System.Windows.Forms.Label
    Friend WithEvents GameLabel329 As System.Windows.Forms.Label
    Friend WithEvents GameLabel330 As System.Windows.Forms.Label
    Friend WithEvents GameLabel331 As System.Windows.Forms.Label
    Friend WithEvents GameLabel332 As System.Windows.Forms.Label
    Friend WithEvents GameLabel333 As System.Windows.Forms.Label
    Friend WithEvents GameLabel334 As System.Windows.Forms.Label
    Friend WithEvents GameLabel335 As System.Windows.Forms.Label
    Friend WithEvents GameLabel336 As System.Windows.Forms.Label
    Friend WithEvents GameLabel337 As System.Windows.Forms.Label
    Friend WithEvents GameLabel338 As System.Windows.Forms.Label
    Friend WithEvents GameLabel339 As System.Windows.Forms.Label
    Friend WithEvents GameLabel340 As System.Windows.Forms.Label
    Friend WithEvents GameLabel341 As System.Windows.Forms.Label
    Friend WithEvents GameLabel342 As System.Windows.Forms.Label
    Friend WithEvents GameLabel343 As System.Windows.Forms.Label
    Friend WithEvents GameLabel344 As System.Windows.Forms.Label
    Friend WithEvents GameLabel345 As System.Windows.Forms.Label
    Friend WithEvents GameLabel346 As System.Windows.Forms.Label
    Friend WithEvents GameLabel347 As System.Windows.Forms.Label
    Friend WithEvents GameLabel348 As System.Windows.Forms.Label
    Friend WithEvents GameLabel349 As System.Windows.Forms.Label
    Friend WithEvents GameLabel350 As System.Windows.Forms.Label
    Friend WithEvents GameLabel351 As System.Windows.Forms.Label
    Friend WithEvents GameLabel352 As System.Windows.Forms.Label
    ''' <summary>
    ''' All 639 controls, 625 cells plus 14 readouts, buttons and labels, are added between
    ''' SuspendLayout and ResumeLayout(False), so layout logic does not run again after each Add.
    ''' Passing False also means no layout pass is forced when ResumeLayout is called.
    ''' </summary>
    Friend WithEvents GameLabel353 As System.Windows.Forms.Label
    Friend WithEvents GameLabel354 As System.Windows.Forms.Label
    Friend WithEvents GameLabel355 As System.Windows.Forms.Label
    Friend WithEvents GameLabel356 As System.Windows.Forms.Label
    Friend WithEvents GameLabel357 As System.Windows.Forms.Label
    Friend WithEvents GameLabel358 As System.Windows.Forms.Label
    Friend WithEvents GameLabel359 As System.Windows.Forms.Label
    Friend WithEvents GameLabel360 As System.Windows.Forms.Label
    Friend WithEvents GameLabel361 As System.Windows.Forms.Label
    Friend WithEvents GameLabel362 As System.Windows.Forms.Label
    Friend WithEvents GameLabel363 As System.Windows.Forms.Label
    Friend WithEvents GameLabel364 As System.Windows.Forms.Label
    Friend WithEvents GameLabel365 As System.Windows.Forms.Label
    Friend WithEvents GameLabel366 As System.Windows.Forms.Label
    Friend WithEvents GameLabel367 As System.Windows.Forms.Label
    Friend WithEvents GameLabel368 As System.Windows.Forms.Label
    Friend WithEvents GameLabel369 As System.Windows.Forms.Label
    Friend WithEvents GameLabel370 As System.Windows.Forms.Label
    Friend WithEvents GameLabel371 As System.Windows.Forms.Label
    Friend WithEvents GameLabel372 As System.Windows.Forms.Label
    Friend WithEvents GameLabel373 As System.Windows.Forms.Label
    Friend WithEvents GameLabel374 As System.Windows.Forms.Label
    Friend WithEvents GameLabel375 As System.Windows.Forms.Label
    Friend WithEvents GameLabel376 As System.Windows.Forms.Label
    Friend WithEvents GameLabel377 As System.Windows.Forms.Label
    Friend WithEvents GameLabel378 As System.Windows.Forms.Label
    Friend WithEvents GameLabel379 As System.Windows.Forms.Label
    Friend WithEvents GameLabel380 As System.Windows.Forms.Label
    Friend WithEvents GameLabel381 As System.Windows.Forms.Label
    Friend WithEvents GameLabel382 As System.Windows.Forms.Label
    ''' <summary>
    ''' A point inside the grid maps to a cell by undoing the offsets: column = (x - 12) \ 20 and
    ''' row = (y - 12) \ 20. The point (160, 320) gives 148 \ 20 = 7 and 308 \ 20 = 15, which is
    ''' cell 15 × 25 + 7 + 1 = 383, GameLabel383.
    ''' </summary>
    Friend WithEvents GameLabel383 As System.Windows.Forms.Label
    Friend WithEvents GameLabel384 As System.Windows.Forms.Label
    Friend WithEvents GameLabel385 As System.Windows.Forms.Label
    Friend WithEvents GameLabel386 As System.Windows.Forms.Label
    Friend WithEvents GameLabel387 As System.Windows.Forms.Label
    Friend WithEvents GameLabel388 As System.Windows.Forms.Label
    Friend WithEvents GameLabel389 As System.Windows.Forms.Label
    Friend WithEvents GameLabel390 As System.Windows.Forms.Label
    Friend WithEvents GameLabel391 As System.Windows.Forms.Label
    Friend WithEvents GameLabel392 As System.Windows.Forms.Label
    Friend WithEvents GameLabel393 As System.Windows.Forms.Label
    Friend WithEvents GameLabel394 As System.Windows.Forms.Label
    Friend WithEvents GameLabel395 As System.Windows.Forms.Label
    Friend WithEvents GameLabel396 As System.Windows.Forms.Label
    Friend WithEvents GameLabel397 As System.Windows.Forms.Label
    Friend WithEvents GameLabel398 As System.Windows.Forms.Label
    Friend WithEvents GameLabel399 As System.Windows.Forms.Label
    Friend WithEvents GameLabel400 As System.Windows.Forms.Label
    Friend WithEvents GameLabel401 As System.Windows.Forms.Label
    Friend WithEvents GameLabel402 As System.Windows.Forms.Label
    ''' <summary>
    ''' ClientSize 702 by 556 holds the grid, which covers 12 to 512 in both directions, plus the
    ''' readout column out to x = 690. EventLabel runs from y = 522 to 544 and from x = 12 to 690,
    ''' which leaves a 12-pixel margin on the right and at the bottom.
    ''' </summary>
    Friend WithEvents GameLabel403 As System.Windows.Forms.Label
    Friend WithEvents GameLabel404 As System.Windows.Forms.Label
    Friend WithEvents GameLabel405 As System.Windows.Forms.Label
    Friend WithEvents GameLabel406 As System.Windows.Forms.Label
    Friend WithEvents GameLabel407 As System.Windows.Forms.Label
    Friend WithEvents GameLabel408 As System.Windows.Forms.Label
    Friend WithEvents GameLabel409 As System.Windows.Forms.Label
    Friend WithEvents GameLabel410 As System.Windows.Forms.Label
    Friend WithEvents GameLabel411 As System.Windows.Forms.Label
    Friend WithEvents GameLabel412 As System.Windows.Forms.Label
    Friend WithEvents GameLabel413 As System.Windows.Forms.Label
    Friend WithEvents GameLabel414 As System.Windows.Forms.Label
    Friend WithEvents GameLabel415 As System.Windows.Forms.Label
    Friend WithEvents GameLabel416 As System.Windows.Forms.Label
    Friend WithEvents GameLabel417 As System.Windows.Forms.Label
    Friend WithEvents GameLabel418 As System.Windows.Forms.Label
    Friend WithEvents GameLabel419 As System.Windows.Forms.Label
    Friend WithEvents GameLabel420 As System.Windows.Forms.Label
    Friend WithEvents GameLabel421 As System.Windows.Forms.Label
    Friend WithEvents GameLabel422 As System.Windows.Forms.Label
    Friend WithEvents GameLabel423 As System.Windows.Forms.Label
    Friend WithEvents GameLabel424 As System.Windows.Forms.Label
    Friend WithEvents GameLabel425 As System.Windows.Forms.Label
    Friend WithEvents GameLabel426 As System.Windows.Forms.Label
    Friend WithEvents GameLabel427 As System.Windows.Forms.Label
    Friend WithEvents GameLabel428 As System.Windows.Forms.Label
    Friend WithEvents GameLabel429 As System.Windows.Forms.Label
    Friend WithEvents GameLabel430 As System.Windows.Forms.Label
    Friend WithEvents GameLabel431 As System.Windows.Forms.Label
    Friend WithEvents GameLabel432 As System.Windows.Forms.Label
    Friend WithEvents GameLabel433 As System.Windows.Forms.Label
    Friend WithEvents GameLabel434 As System.Windows.Forms.Label
    Friend WithEvents GameLabel435 As System.Windows.Forms.Label
    Friend WithEvents GameLabel436 As System.Windows.Forms.Label
    Friend WithEvents GameLabel437 As System.Windows.Forms.Label
    Friend WithEvents GameLabel438 As System.Windows.Forms.Label
    Friend WithEvents GameLabel439 As System.Windows.Forms.Label
    Friend WithEvents GameLabel440 As System.Windows.Forms.Label
    Friend WithEvents GameLabel441 As System.Windows.Forms.Label
    Friend WithEvents GameLabel442 As System.Windows.Forms.Label
    Friend WithEvents GameLabel443 As System.Windows.Forms.Label
    Friend WithEvents GameLabel444 As System.Windows.Forms.Label
    Friend WithEvents GameLabel445 As System.Windows.Forms.Label
    Friend WithEvents GameLabel446 As System.Windows.Forms.Label
    Friend WithEvents GameLabel447 As System.Windows.Forms.Label
    Friend WithEvents GameLabel448 As System.Windows.Forms.Label
    Friend WithEvents GameLabel449 As System.Windows.Forms.Label
    Friend WithEvents GameLabel450 As System.Windows.Forms.Label
    Friend WithEvents GameLabel451 As System.Windows.Forms.Label
    Friend WithEvents GameLabel452 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each pass of the loop creates a new Label and stores that same object both in its GameLabel
    ''' field and in Controls. Setting GameLabel453.Text therefore changes the cell shown on screen,
    ''' at column 452 Mod 25 = 2 and row 452 \ 25 = 18, which is (52, 372).
    ''' </summary>
    Friend WithEvents GameLabel453 As System.Windows.Forms.Label
    Friend WithEvents GameLabel454 As System.Windows.Forms.Label
    Friend WithEvents GameLabel455 As System.Windows.Forms.Label
    Friend WithEvents GameLabel456 As System.Windows.Forms.Label
    Friend WithEvents GameLabel457 As System.Windows.Forms.Label
    Friend WithEvents GameLabel458 As System.Windows.Forms.Label
    Friend WithEvents GameLabel459 As System.Windows.Forms.Label
    Friend WithEvents GameLabel460 As System.Windows.Forms.Label
    Friend WithEvents GameLabel461 As System.Windows.Forms.Label
    Friend WithEvents GameLabel462 As System.Windows.Forms.Label
    Friend WithEvents GameLabel463 As System.Windows.Forms.Label
    Friend WithEvents GameLabel464 As System.Windows.Forms.Label
    Friend WithEvents GameLabel465 As System.Windows.Forms.Label
    Friend WithEvents GameLabel466 As System.Windows.Forms.Label
    Friend WithEvents GameLabel467 As System.Windows.Forms.Label
    Friend WithEvents GameLabel468 As System.Windows.Forms.Label
    Friend WithEvents GameLabel469 As System.Windows.Forms.Label
    Friend WithEvents GameLabel470 As System.Windows.Forms.Label
    Friend WithEvents GameLabel471 As System.Windows.Forms.Label
    Friend WithEvents GameLabel472 As System.Windows.Forms.Label
    Friend WithEvents GameLabel473 As System.Windows.Forms.Label
    Friend WithEvents GameLabel474 As System.Windows.Forms.Label
    Friend WithEvents GameLabel475 As System.Windows.Forms.Label
    Friend WithEvents GameLabel476 As System.Windows.Forms.Label
    Friend WithEvents GameLabel477 As System.Windows.Forms.Label
    Friend WithEvents GameLabel478 As System.Windows.Forms.Label
    Friend WithEvents GameLabel479 As System.Windows.Forms.Label
    Friend WithEvents GameLabel480 As System.Windows.Forms.Label
    Friend WithEvents GameLabel481 As System.Windows.Forms.Label
    Friend WithEvents GameLabel482 As System.Windows.Forms.Label
    Friend WithEvents GameLabel483 As System.Windows.Forms.Label
    Friend WithEvents GameLabel484 As System.Windows.Forms.Label
    Friend WithEvents GameLabel485 As System.Windows.Forms.Label
    Friend WithEvents GameLabel486 As System.Windows.Forms.Label
    Friend WithEvents GameLabel487 As System.Windows.Forms.Label
    Friend WithEvents GameLabel488 As System.Windows.Forms.Label
    Friend WithEvents GameLabel489 As System.Windows.Forms.Label
    Friend WithEvents GameLabel490 As System.Windows.Forms.Label
    Friend WithEvents GameLabel491 As System.Windows.Forms.Label
    Friend WithEvents GameLabel492 As System.Windows.Forms.Label
    Friend WithEvents GameLabel493 As System.Windows.Forms.Label
    Friend WithEvents GameLabel494 As System.Windows.Forms.Label
    Friend WithEvents GameLabel495 As System.Windows.Forms.Label
    Friend WithEvents GameLabel496 As System.Windows.Forms.Label
    Friend WithEvents GameLabel497 As System.Windows.Forms.Label
    Friend WithEvents GameLabel498 As System.Windows.Forms.Label
    Friend WithEvents GameLabel499 As System.Windows.Forms.Label
    Friend WithEvents GameLabel500 As System.Windows.Forms.Label
    Friend WithEvents GameLabel501 As System.Windows.Forms.Label
    Friend WithEvents GameLabel502 As System.Windows.Forms.Label
    ''' <summary>
    ''' In Windows Forms, controls added to Controls earlier are drawn above those added later. The
    ''' cells are added first, so they would cover any later control placed over the grid. As laid
    ''' out, no readout, button or label overlaps the square from 12 to 512.
    ''' </summary>
    Friend WithEvents GameLabel503 As System.Windows.Forms.Label
    Friend WithEvents GameLabel504 As System.Windows.Forms.Label
    Friend WithEvents GameLabel505 As System.Windows.Forms.Label
    Friend WithEvents GameLabel506 As System.Windows.Forms.Label
    Friend WithEvents GameLabel507 As System.Windows.Forms.Label
    Friend WithEvents GameLabel508 As System.Windows.Forms.Label
    Friend WithEvents GameLabel509 As System.Windows.Forms.Label
    Friend WithEvents GameLabel510 As System.Windows.Forms.Label
    Friend WithEvents GameLabel511 As System.Windows.Forms.Label
    Friend WithEvents GameLabel512 As System.Windows.Forms.Label
    Friend WithEvents GameLabel513 As System.Windows.Forms.Label
    Friend WithEvents GameLabel514 As System.Windows.Forms.Label
    Friend WithEvents GameLabel515 As System.Windows.Forms.Label
    Friend WithEvents GameLabel516 As System.Windows.Forms.Label
    Friend WithEvents GameLabel517 As System.Windows.Forms.Label
    Friend WithEvents GameLabel518 As System.Windows.Forms.Label
    Friend WithEvents GameLabel519 As System.Windows.Forms.Label
    Friend WithEvents GameLabel520 As System.Windows.Forms.Label
    Friend WithEvents GameLabel521 As System.Windows.Forms.Label
    Friend WithEvents GameLabel522 As System.Windows.Forms.Label
    Friend WithEvents GameLabel523 As System.Windows.Forms.Label
    Friend WithEvents GameLabel524 As System.Windows.Forms.Label
    Friend WithEvents GameLabel525 As System.Windows.Forms.Label
    Friend WithEvents GameLabel526 As System.Windows.Forms.Label
    Friend WithEvents GameLabel527 As System.Windows.Forms.Label
    Friend WithEvents GameLabel528 As System.Windows.Forms.Label
    Friend WithEvents GameLabel529 As System.Windows.Forms.Label
    Friend WithEvents GameLabel530 As System.Windows.Forms.Label
    Friend WithEvents GameLabel531 As System.Windows.Forms.Label
    Friend WithEvents GameLabel532 As System.Windows.Forms.Label
    Friend WithEvents GameLabel533 As System.Windows.Forms.Label
    Friend WithEvents GameLabel534 As System.Windows.Forms.Label
    Friend WithEvents GameLabel535 As System.Windows.Forms.Label
    Friend WithEvents GameLabel536 As System.Windows.Forms.Label
    Friend WithEvents GameLabel537 As System.Windows.Forms.Label
    Friend WithEvents GameLabel538 As System.Windows.Forms.Label
    Friend WithEvents GameLabel539 As System.Windows.Forms.Label
    Friend WithEvents GameLabel540 As System.Windows.Forms.Label
    Friend WithEvents GameLabel541 As System.Windows.Forms.Label
    Friend WithEvents GameLabel542 As System.Windows.Forms.Label
    Friend WithEvents GameLabel543 As System.Windows.Forms.Label
    Friend WithEvents GameLabel544 As System.Windows.Forms.Label
    Friend WithEvents GameLabel545 As System.Windows.Forms.Label
    Friend WithEvents GameLabel546 As System.Windows.Forms.Label
    Friend WithEvents GameLabel547 As System.Windows.Forms.Label
    Friend WithEvents GameLabel548 As System.Windows.Forms.Label
    Friend WithEvents GameLabel549 As System.Windows.Forms.Label
    Friend WithEvents GameLabel550 As System.Windows.Forms.Label
    Friend WithEvents GameLabel551 As System.Windows.Forms.Label
    Friend WithEvents GameLabel552 As System.Windows.Forms.Label
    Friend WithEvents GameLabel553 As System.Windows.Forms.Label
    Friend WithEvents GameLabel554 As System.Windows.Forms.Label
    Friend WithEvents GameLabel555 As System.Windows.Forms.Label
    Friend WithEvents GameLabel556 As System.Windows.Forms.Label
    Friend WithEvents GameLabel557 As System.Windows.Forms.Label
    Friend WithEvents GameLabel558 As System.Windows.Forms.Label
    Friend WithEvents GameLabel559 As System.Windows.Forms.Label
    Friend WithEvents GameLabel560 As System.Windows.Forms.Label
    Friend WithEvents GameLabel561 As System.Windows.Forms.Label
    Friend WithEvents GameLabel562 As System.Windows.Forms.Label
    Friend WithEvents GameLabel563 As System.Windows.Forms.Label
    Friend WithEvents GameLabel564 As System.Windows.Forms.Label
    Friend WithEvents GameLabel565 As System.Windows.Forms.Label
    Friend WithEvents GameLabel566 As System.Windows.Forms.Label
    Friend WithEvents GameLabel567 As System.Windows.Forms.Label
    Friend WithEvents GameLabel568 As System.Windows.Forms.Label
    Friend WithEvents GameLabel569 As System.Windows.Forms.Label
    Friend WithEvents GameLabel570 As System.Windows.Forms.Label
    Friend WithEvents GameLabel571 As System.Windows.Forms.Label
    Friend WithEvents GameLabel572 As System.Windows.Forms.Label
    ''' <summary>
    ''' InitializeComponent carries DebuggerStepThrough, so stepping into it skips its body,
    ''' including the reflection loop that sets GameLabel573 and the other cells. A breakpoint
    ''' placed inside the method still stops there.
    ''' </summary>
    Friend WithEvents GameLabel573 As System.Windows.Forms.Label
    Friend WithEvents GameLabel574 As System.Windows.Forms.Label
    Friend WithEvents GameLabel575 As System.Windows.Forms.Label
    Friend WithEvents GameLabel576 As System.Windows.Forms.Label
    Friend WithEvents GameLabel577 As System.Windows.Forms.Label
    Friend WithEvents GameLabel578 As System.Windows.Forms.Label
    Friend WithEvents GameLabel579 As System.Windows.Forms.Label
    Friend WithEvents GameLabel580 As System.Windows.Forms.Label
    Friend WithEvents GameLabel581 As System.Windows.Forms.Label
    Friend WithEvents GameLabel582 As System.Windows.Forms.Label
    Friend WithEvents GameLabel583 As System.Windows.Forms.Label
    Friend WithEvents GameLabel584 As System.Windows.Forms.Label
    Friend WithEvents GameLabel585 As System.Windows.Forms.Label
    Friend WithEvents GameLabel586 As System.Windows.Forms.Label
    Friend WithEvents GameLabel587 As System.Windows.Forms.Label
    Friend WithEvents GameLabel588 As System.Windows.Forms.Label
    Friend WithEvents GameLabel589 As System.Windows.Forms.Label
    Friend WithEvents GameLabel590 As System.Windows.Forms.Label
    Friend WithEvents GameLabel591 As System.Windows.Forms.Label
    Friend WithEvents GameLabel592 As System.Windows.Forms.Label
    Friend WithEvents GameLabel593 As System.Windows.Forms.Label
    Friend WithEvents GameLabel594 As System.Windows.Forms.Label
    Friend WithEvents GameLabel595 As System.Windows.Forms.Label
    Friend WithEvents GameLabel596 As System.Windows.Forms.Label
    Friend WithEvents GameLabel597 As System.Windows.Forms.Label
    Friend WithEvents GameLabel598 As System.Windows.Forms.Label
    Friend WithEvents GameLabel599 As System.Windows.Forms.Label
    Friend WithEvents GameLabel600 As System.Windows.Forms.Label
    ''' <summary>
    ''' GameLabel601 starts the last row at (12, 492): 600 \ 25 = 24 and 600 Mod 25 = 0. For cells
    ''' 601 to 625, n + 25 is above 625, so no GameLabel field lies below them; likewise, for cells
    ''' 1 to 25 in the top row, n - 25 is below 1.
    ''' </summary>
    Friend WithEvents GameLabel601 As System.Windows.Forms.Label
    Friend WithEvents GameLabel602 As System.Windows.Forms.Label
    Friend WithEvents GameLabel603 As System.Windows.Forms.Label
    Friend WithEvents GameLabel604 As System.Windows.Forms.Label
    Friend WithEvents GameLabel605 As System.Windows.Forms.Label
    Friend WithEvents GameLabel606 As System.Windows.Forms.Label
    Friend WithEvents GameLabel607 As System.Windows.Forms.Label
    Friend WithEvents GameLabel608 As System.Windows.Forms.Label
    Friend WithEvents GameLabel609 As System.Windows.Forms.Label
    Friend WithEvents GameLabel610 As System.Windows.Forms.Label
    Friend WithEvents GameLabel611 As System.Windows.Forms.Label
    Friend WithEvents GameLabel612 As System.Windows.Forms.Label
    Friend WithEvents GameLabel613 As System.Windows.Forms.Label
    Friend WithEvents GameLabel614 As System.Windows.Forms.Label
    Friend WithEvents GameLabel615 As System.Windows.Forms.Label
    Friend WithEvents GameLabel616 As System.Windows.Forms.Label
    Friend WithEvents GameLabel617 As System.Windows.Forms.Label
    Friend WithEvents GameLabel618 As System.Windows.Forms.Label
    Friend WithEvents GameLabel619 As System.Windows.Forms.Label
    Friend WithEvents GameLabel620 As System.Windows.Forms.Label
    Friend WithEvents GameLabel621 As System.Windows.Forms.Label
    Friend WithEvents GameLabel622 As System.Windows.Forms.Label
    Friend WithEvents GameLabel623 As System.Windows.Forms.Label
    Friend WithEvents GameLabel624 As System.Windows.Forms.Label
    ''' <summary>
    ''' GameLabel625 is the bottom-right cell. 624 \ 25 = 24 and 624 Mod 25 = 24 put it at (492,
    ''' 492), and its bottom edge at 512 is 10 pixels above EventLabel at y = 522. It is the last
    ''' cell the loop adds, just before the readouts are created.
    ''' </summary>
    Friend WithEvents GameLabel625 As System.Windows.Forms.Label
    ''' <summary>
    ''' The event line and the legend are WithEvents labels like the cells but are not part of the
    ''' numbered GameLabel set. They are also Nothing until assigned.
    ''' </summary>
    Friend WithEvents EventLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' LegendLabel is placed at (530, 250), 160 by 20, so it spans the readout column from 530 to
    ''' 690, the same right edge as RightButton. Its Text "V = Boat" is set only in
    ''' InitializeComponent, and it is the last control added to Controls.
    ''' </summary>
    Friend WithEvents LegendLabel As System.Windows.Forms.Label

    ''' <summary>
    ''' GameValue2 is Private, so only code in BoatGameForm, in any of its partial parts, can read
    ''' or set it. As an Integer field it starts at 0, and InitializeComponent leaves it there.
    ''' Unless the project turns off integer overflow checks, adding past 2,147,483,647 throws an
    ''' OverflowException.
    ''' </summary>
    Private GameValue2 As Integer
    ''' <summary>
    ''' UnitStep is a compile-time constant. Each use is replaced by the value 1 when compiled, and
    ''' it cannot be changed at run time. Sitting after GameValue2 has no effect on that field.
    ''' </summary>
    Private Const UnitStep As Integer = 1

    ''' <summary>
    ''' Builds the window: cell n of the grid sits at row (n - 1) \ 25 and column (n - 1) Mod 25, and
    ''' each cell is set to its GameLabelN field by name. Components stays Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        For n As Integer = 1 To 625
            Dim cell As New System.Windows.Forms.Label()
            cell.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            cell.Location = New System.Drawing.Point(12 + ((n - 1) Mod 25) * 20, 12 + ((n - 1) \ 25) * 20)
            cell.Name = "GameLabel" & n
            cell.Size = New System.Drawing.Size(20, 20)
            cell.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            GetType(BoatGameForm).GetProperty(cell.Name, System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic).SetValue(Me, cell)
            Me.Controls.Add(cell)
        Next
        Me.PromptScoreLabel = New System.Windows.Forms.Label()
        Me.ScoreLabel = New System.Windows.Forms.Label()
        Me.PromptWaterLabel = New System.Windows.Forms.Label()
        Me.WaterLabel = New System.Windows.Forms.Label()
        Me.PromptAntiGravityLabel = New System.Windows.Forms.Label()
        Me.AntiGravityLabel = New System.Windows.Forms.Label()
        Me.PromptBoatLabel = New System.Windows.Forms.Label()
        Me.BoatLabel = New System.Windows.Forms.Label()
        Me.LeftButton = New System.Windows.Forms.Button()
        Me.RightButton = New System.Windows.Forms.Button()
        Me.UpButton = New System.Windows.Forms.Button()
        Me.DownButton = New System.Windows.Forms.Button()
        Me.EventLabel = New System.Windows.Forms.Label()
        Me.LegendLabel = New System.Windows.Forms.Label()
        '
        'PromptScoreLabel
        '
        Me.PromptScoreLabel.Location = New System.Drawing.Point(530, 12)
        Me.PromptScoreLabel.Name = "PromptScoreLabel"
        Me.PromptScoreLabel.Size = New System.Drawing.Size(90, 20)
        Me.PromptScoreLabel.Text = "Score:"
        '
        'ScoreLabel
        '
        Me.ScoreLabel.Location = New System.Drawing.Point(625, 12)
        Me.ScoreLabel.Name = "ScoreLabel"
        Me.ScoreLabel.Size = New System.Drawing.Size(60, 20)
        '
        'PromptWaterLabel
        '
        Me.PromptWaterLabel.Location = New System.Drawing.Point(530, 37)
        Me.PromptWaterLabel.Name = "PromptWaterLabel"
        Me.PromptWaterLabel.Size = New System.Drawing.Size(90, 20)
        Me.PromptWaterLabel.Text = "Water:"
        '
        'WaterLabel
        '
        Me.WaterLabel.Location = New System.Drawing.Point(625, 37)
        Me.WaterLabel.Name = "WaterLabel"
        Me.WaterLabel.Size = New System.Drawing.Size(60, 20)
        '
        'PromptAntiGravityLabel
        '
        Me.PromptAntiGravityLabel.Location = New System.Drawing.Point(530, 62)
        Me.PromptAntiGravityLabel.Name = "PromptAntiGravityLabel"
        Me.PromptAntiGravityLabel.Size = New System.Drawing.Size(90, 20)
        Me.PromptAntiGravityLabel.Text = "Anti-Gravity:"
        '
        'AntiGravityLabel
        '
        Me.AntiGravityLabel.Location = New System.Drawing.Point(625, 62)
        Me.AntiGravityLabel.Name = "AntiGravityLabel"
        Me.AntiGravityLabel.Size = New System.Drawing.Size(60, 20)
        Me.AntiGravityLabel.Text = "0"
        '
        'PromptBoatLabel
        '
        Me.PromptBoatLabel.Location = New System.Drawing.Point(530, 87)
        Me.PromptBoatLabel.Name = "PromptBoatLabel"
        Me.PromptBoatLabel.Size = New System.Drawing.Size(90, 20)
        Me.PromptBoatLabel.Text = "Boat:"
        '
        'BoatLabel
        '
        Me.BoatLabel.Location = New System.Drawing.Point(625, 87)
        Me.BoatLabel.Name = "BoatLabel"
        Me.BoatLabel.Size = New System.Drawing.Size(60, 20)
        '
        'UpButton
        '
        Me.UpButton.Location = New System.Drawing.Point(580, 130)
        Me.UpButton.Name = "UpButton"
        Me.UpButton.Size = New System.Drawing.Size(60, 30)
        Me.UpButton.Text = "Up"
        '
        'LeftButton
        '
        Me.LeftButton.Location = New System.Drawing.Point(530, 165)
        Me.LeftButton.Name = "LeftButton"
        Me.LeftButton.Size = New System.Drawing.Size(60, 30)
        Me.LeftButton.Text = "Left"
        '
        'RightButton
        '
        Me.RightButton.Location = New System.Drawing.Point(630, 165)
        Me.RightButton.Name = "RightButton"
        Me.RightButton.Size = New System.Drawing.Size(60, 30)
        Me.RightButton.Text = "Right"
        '
        'DownButton
        '
        Me.DownButton.Location = New System.Drawing.Point(580, 200)
        Me.DownButton.Name = "DownButton"
        Me.DownButton.Size = New System.Drawing.Size(60, 30)
        Me.DownButton.Text = "Down"
        '
        'EventLabel
        '
        Me.EventLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EventLabel.Location = New System.Drawing.Point(12, 522)
        Me.EventLabel.Name = "EventLabel"
        Me.EventLabel.Size = New System.Drawing.Size(678, 22)
        '
        'LegendLabel
        '
        Me.LegendLabel.Location = New System.Drawing.Point(530, 250)
        Me.LegendLabel.Name = "LegendLabel"
        Me.LegendLabel.Size = New System.Drawing.Size(160, 20)
        Me.LegendLabel.Text = "V = Boat"
        '
        'BoatGameForm
        '
        Me.ClientSize = New System.Drawing.Size(702, 556)
        Me.Controls.Add(Me.PromptScoreLabel)
        Me.Controls.Add(Me.ScoreLabel)
        Me.Controls.Add(Me.PromptWaterLabel)
        Me.Controls.Add(Me.WaterLabel)
        Me.Controls.Add(Me.PromptAntiGravityLabel)
        Me.Controls.Add(Me.AntiGravityLabel)
        Me.Controls.Add(Me.PromptBoatLabel)
        Me.Controls.Add(Me.BoatLabel)
        Me.Controls.Add(Me.UpButton)
        Me.Controls.Add(Me.LeftButton)
        Me.Controls.Add(Me.RightButton)
        Me.Controls.Add(Me.DownButton)
        Me.Controls.Add(Me.EventLabel)
        Me.Controls.Add(Me.LegendLabel)
        Me.Name = "BoatGameForm"
        Me.Text = "Boat Game"
        Me.ResumeLayout(False)

    End Sub

End Class
