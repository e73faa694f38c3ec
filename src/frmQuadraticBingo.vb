''' <summary>
''' Runs a two-player game on a 4x4 board of quadratics: each turn a player picks two of seven
''' factor buttons and then clicks the square whose quadratic those factors multiply to, and a
''' correct match claims the square for X or O. Load and New Game both fill the tables, shuffle the
''' sixteen quadratics onto the board and show them. Factor clicks fill mintFirstFactor,
''' mintSecondFactor and mintNumberFactorsChosen, which the square click then checks with
''' check_product. A claimed square is recorded in mintUsed and mintUsed_row_column, and check_win
''' scans the grid for three in a line. After each turn the player toggles, and the factor buttons
''' are narrowed so the next turn must start from a factor just used.
''' </summary>
Public Class frmQuadraticBingo

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region " Variables "

    ''' <summary>
    ''' Display text of the sixteen quadratics; index n pairs with mstrProducts(n).
    ''' </summary>
    Dim mstrPolynomials(15) As String
    ''' <summary>
    ''' Two-digit factor-index codes, smaller index first, matched by check_product; each entry
    ''' belongs to the quadratic at the same index in mstrPolynomials.
    ''' </summary>
    Dim mstrProducts(15) As String
    ''' <summary>
    ''' Shuffled quadratics as shown on the board, indexed (row, column), filled by init_board and
    ''' copied to button text by show_board.
    ''' </summary>
    Dim mstrBoardPolynomials(3, 3) As String
    ''' <summary>
    ''' Product codes for the shuffled board, stored flat at row * 4 + column so they line up with
    ''' mstrBoardPolynomials(row, column); only indexes 0 to 15 are written.
    ''' </summary>
    Dim mstrBoardProducts(16) As String
    Dim mstrFactors(6) As String
    Dim mstrPlayer_1 As String
    Dim mstrPlayer_2 As String
    ''' <summary>
    ''' Grid copy of mintUsed for check_win: 0 is empty, 1 is X's square, 2 is O's square.
    ''' </summary>
    Dim mintUsed_row_column(3, 3) As Integer
    ''' <summary>
    ''' Claim state per flat position, with the same values as mintUsed_row_column; init_board also
    ''' uses it for a while to mark which quadratics have been placed.
    ''' </summary>
    Dim mintUsed(15) As Integer
    ''' <summary>
    ''' False once a turn has ended, which tells the next factor click to reset the factor buttons
    ''' before it counts the pick.
    ''' </summary>
    Dim mblnFirstTime As Boolean
    ''' <summary>
    ''' Counts factor picks in the current turn, 0 to 2; a square click needs 2, and factor clicks
    ''' are refused at 2.
    ''' </summary>
    Dim mintNumberFactorsChosen As Integer
    ''' <summary>
    ''' Number (1 to 7) of the first factor button picked, taken from its name; 0 means none picked
    ''' yet.
    ''' </summary>
    Dim mintFirstFactor As Integer
    Dim mintSecondFactor As Integer
    ''' <summary>
    ''' 0 for X, 1 for O; toggled with 1 - value.
    ''' </summary>
    Dim mintCurrentPlayer As Integer
    Dim mblnGameOver As Boolean
    ''' <summary>
    ''' Shown, along with mstrVersion, only in the About message.
    ''' </summary>
    Dim mstrDate As String = "March 7, 2005"
    Dim mstrVersion As String = "1.05"

#End Region

#Region " Menus and Menu Items "

#Region " Buttons "

#Region " btnSquare0_0 "
    ''' <summary>
    ''' One handler serves all sixteen squares, and the clicked button's name gives its position. It
    ''' does nothing until the current player has picked two factors. A correct match marks the
    ''' square; a win ends the game. Otherwise, correct or not, the turn passes to the other player.
    ''' </summary>
    Private Sub btnSquare0_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSquare3_3.Click, btnSquare3_2.Click, btnSquare3_1.Click, btnSquare3_0.Click, btnSquare2_3.Click, btnSquare2_2.Click, btnSquare2_1.Click, btnSquare2_0.Click, btnSquare1_3.Click, btnSquare1_2.Click, btnSquare1_1.Click, btnSquare1_0.Click, btnSquare0_3.Click, btnSquare0_2.Click, btnSquare0_1.Click, btnSquare0_0.Click
        'Check to see if game is over
        If mblnGameOver = True Then
            ShowMessage("Either Exit or start a New Game.")
            Exit Sub
        End If

        'Check to see if two factors have been chosen.
        If mintNumberFactorsChosen < 2 Then
            ShowMessage("You must first select two factors.")
            Exit Sub
        End If

        Dim intRow, intColumn, intPosition As Integer
        Dim strTemp As String

        'Figure out which square was clicked.
        strTemp = CType(sender, Button).Name
        ' Names end in "row_column", so the third character from the end is the row digit; for
        ' "btnSquare2_3" that is "2".
        strTemp = strTemp.Substring(strTemp.Length - 3, 1)
        intRow = CInt(strTemp)
        strTemp = CType(sender, Button).Name
        strTemp = strTemp.Substring(strTemp.Length - 1, 1)
        intColumn = CInt(strTemp)
        ' Flat index matching mstrBoardProducts and mintUsed; row 2, column 3 gives 2 * 4 + 3 =
        ' 11.
        intPosition = intRow * 4 + intColumn

        'Check to see if button is already used.
        If mintUsed(intPosition) <> 0 Then
            ShowMessage("Already used! Try again.")
            Exit Sub
        End If

        'Check to see if the quadratic selected is the correct one.
        If check_product(mintFirstFactor, mintSecondFactor, intPosition) = False Then
            ' A wrong guess falls through to the player toggle below, so the turn is lost.
            ShowMessage("No. They are not factors.")
        Else  'If it is, then mark the current player's symbol on the board.
            If mintCurrentPlayer = 0 Then
                CType(sender, Button).Text = "XXXXXXX"
            Else
                CType(sender, Button).Text = "OOOOOOO"
            End If

            'Record who claimed the button.
            mintUsed(intPosition) = mintCurrentPlayer + 1
            ' Both claim arrays must be updated together: mintUsed guards repeat clicks and
            ' mintUsed_row_column feeds check_win. Position 11 gives row 11 \ 4 = 2 and column 11
            ' Mod 4 = 3.
            mintUsed_row_column(intPosition \ 4, intPosition Mod 4) = mintCurrentPlayer + 1

            'Check to see if the user won.
            If check_win() = True Then
                If mintCurrentPlayer = 0 Then
                    strTemp = "Well done. X wins."
                Else
                    strTemp = "Well done. O wins."
                End If
                ShowMessage(strTemp)
                mblnGameOver = True
                ' Factor buttons stay disabled, and both click handlers refuse input while
                ' mblnGameOver is True.
                Disable_Buttons()
                btnExit.Focus()
                Exit Sub
            End If
        End If

        'Toggle the current player
        mintCurrentPlayer = 1 - mintCurrentPlayer
        ' Reached both after a wrong guess and after a correct guess with no win.
        show_player(mintCurrentPlayer)

        'Enable and disable the proper buttons
        Disable_Buttons()
        ' Only the two factors just used stay enabled, so the next player's first pick must be one
        ' of them; the factor handler then reopens the other buttons.
        Enable_Button(mintFirstFactor)
        Enable_Button(mintSecondFactor)

        '2 more choices are available.
        mintNumberFactorsChosen = 0
        ' Makes the next factor click run its reset branch.
        mblnFirstTime = False

        'Clear the first and second factors windows.
        lblFirstFactor.Text = ""
        lblSecondFactor.Text = ""
    End Sub
#End Region

#Region " btnNewGame "
    ''' <summary>
    ''' Asks for confirmation, then rebuilds the board and resets all turn state. Initialize must
    ''' come before init_board, and init_used must clear mintUsed before init_board, whose placement
    ''' loop only accepts entries that are 0.
    ''' </summary>
    Private Sub btnNewGame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewGame.Click
        Dim i, j As Integer

        If MsgBox("Are you sure you want to start a new game?", MsgBoxStyle.YesNo, "Quadratic Bingo") = MsgBoxResult.No Then
            Exit Sub
        End If

        'If there had been a winner, the game is now restated.
        mblnGameOver = False

        'Initialize the board with new choices.
        Initialize()
        init_used()
        init_board()
        show_board()

        'Player X strarts the game.
        mintCurrentPlayer = 0
        show_player(mintCurrentPlayer)

        'Permit user to choose 2 buttons again.
        mblnFirstTime = True

        'Select 2 factors.
        mintNumberFactorsChosen = 0
        mintFirstFactor = 0
        mintSecondFactor = 0

        'Clear first factor and second factor.
        lblFirstFactor.Text = ""
        lblSecondFactor.Text = ""

        ' Reopens all seven factor buttons, which may have been disabled by a finished game or by
        ' the end of the last turn.
        Enable_Buttons()
        'For the new game, the words on the board are black.
        For i = 0 To 3
            For j = 0 To 3
                ' Resets the text color, since check_win paints a winning line red.
                fill_solid_sq(i, j, System.Drawing.SystemColors.ControlText)
            Next
        Next

    End Sub
#End Region

    Private Sub Enable_Buttons()
        btnFactor1.Enabled = True
        btnFactor2.Enabled = True
        btnFactor3.Enabled = True
        btnFactor4.Enabled = True
        btnFactor5.Enabled = True
        btnFactor6.Enabled = True
        btnFactor7.Enabled = True
    End Sub

    Private Sub Disable_Buttons()
        btnFactor1.Enabled = False
        btnFactor2.Enabled = False
        btnFactor3.Enabled = False
        btnFactor4.Enabled = False
        btnFactor5.Enabled = False
        btnFactor6.Enabled = False
        btnFactor7.Enabled = False
    End Sub

    ''' <summary>
    ''' Values outside 1 to 7, including 0, leave every button unchanged.
    ''' </summary>
    Private Sub Disable_Button(ByVal factor As Integer)
        If factor = 1 Then btnFactor1.Enabled = False
        If factor = 2 Then btnFactor2.Enabled = False
        If factor = 3 Then btnFactor3.Enabled = False
        If factor = 4 Then btnFactor4.Enabled = False
        If factor = 5 Then btnFactor5.Enabled = False
        If factor = 6 Then btnFactor6.Enabled = False
        If factor = 7 Then btnFactor7.Enabled = False
    End Sub

    Private Sub Enable_Button(ByVal factor As Integer)
        If factor = 1 Then btnFactor1.Enabled = True
        If factor = 2 Then btnFactor2.Enabled = True
        If factor = 3 Then btnFactor3.Enabled = True
        If factor = 4 Then btnFactor4.Enabled = True
        If factor = 5 Then btnFactor5.Enabled = True
        If factor = 6 Then btnFactor6.Enabled = True
        If factor = 7 Then btnFactor7.Enabled = True
    End Sub

#Region " btnFactor1 "
    ''' <summary>
    ''' Shared by the seven factor buttons. The first click after a finished turn reopens every
    ''' factor except the two the last turn used; by then only those two were enabled, so the
    ''' clicked one is among them. The clicked button's trailing digit is stored as the first or
    ''' second factor, and the button is disabled so it can't be picked twice.
    ''' </summary>
    Private Sub btnFactor1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFactor2.Click, btnFactor3.Click, btnFactor4.Click, btnFactor5.Click, btnFactor6.Click, btnFactor7.Click, btnFactor1.Click
        Dim intPreviousFirstFactor As Integer
        Dim intPreviousSecondFactor As Integer   'The two factors that the previous turn used.
        Dim strTemp As String

        If mblnGameOver = True Then
            ShowMessage("Either Exit or start a New Game.")
            Exit Sub
        End If

        ' Two factors are already held; the player must click a square before picking again.
        If mintNumberFactorsChosen > 1 Then
            ShowMessage("You have selected two factors.  Now select a quadratic.")
            Exit Sub
        End If

        ' The previous factors are saved before they are cleared, so the right buttons can be
        ' disabled after the reset.
        If mblnFirstTime = False Then
            intPreviousFirstFactor = mintFirstFactor
            intPreviousSecondFactor = mintSecondFactor
            mintFirstFactor = 0
            mintSecondFactor = 0
            mblnFirstTime = True

            Enable_Buttons()
            Disable_Button(intPreviousFirstFactor)
            Disable_Button(intPreviousSecondFactor)
        End If

        strTemp = CType(sender, Button).Name
        ' The last character of the button name is the factor number, 1 to 7.
        strTemp = strTemp.Substring(strTemp.Length - 1, 1)

        ' 0 means no first factor yet, so this pick goes to the first slot and the next pick goes
        ' to the second.
        If mintFirstFactor = 0 Then
            mintFirstFactor = CType(strTemp, Integer)
            lblFirstFactor.Text = CType(sender, Button).Text
        Else
            mintSecondFactor = CType(strTemp, Integer)
            lblSecondFactor.Text = CType(sender, Button).Text
        End If

        mintNumberFactorsChosen = mintNumberFactorsChosen + 1
        ' A factor can't be picked twice in one turn.
        CType(sender, Button).Enabled = False
    End Sub
#End Region

#Region " btnExit "
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' The form closes only on Yes.
        If MsgBox("Are you sure you want to exit?", MsgBoxStyle.YesNo, "Quadratic Bingo") = MsgBoxResult.Yes Then Me.Close()
    End Sub
#End Region

#End Region

#Region "Help Menu Click"

#Region " btnHelp "
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        ' The help file name is relative, so it resolves against the current working directory, as
        ' in the Load check.
        Help.ShowHelp(btnHelp, "quadraticbingo.chm")
    End Sub
#End Region

#Region " btnAbout "
    Private Sub btnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbout.Click
        Dim C As Char = System.Convert.ToChar(169)
        ' Builds a multi-line About message, joined with vbCrLf, that ends with the version and
        ' date fields.
        ShowMessage("Quadratic Bingo" & vbCrLf & "Copyright " & C.ToString & " 1989-2005" & vbCrLf & "Jordan Sample" & vbCrLf & "Department of Mathematics," & vbCrLf & "Example University," & vbCrLf & "Sampletown, 00000" & vbCrLf & vbCrLf & "Version " & mstrVersion & vbCrLf & mstrDate)
    End Sub
#End Region

#End Region

#End Region

#Region " Procedures and Functions "

#Region " frmQuadraticBingo_Load "
    ''' <summary>
    ''' Ends this run if another process with the same module name is running. Disables Help when
    ''' the help file is missing, then builds the first board the same way New Game does.
    ''' </summary>
    Private Sub frmQuadraticBingo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'If a version of this program is already running, end this run so that there are never two of the same program open.
        Dim strApp As String = Diagnostics.Process.GetCurrentProcess.MainModule.ModuleName
        Dim popProcessArray() As Process
        Dim strName As String = System.IO.Path.GetFileNameWithoutExtension(strApp)
        ' The list includes this process, so a length above 1 means another copy is running.
        popProcessArray = Process.GetProcessesByName(strName)
        If popProcessArray.Length > 1 Then
            ShowMessage("Quadratic Bingo is already running.")
            End
        End If

        'See if the help file exists.  If not, disable the help button.  Otherwise, Visual Basic will crash when the program tries to access the help file.
        Dim strHelpFile As String = "quadraticbingo.chm"
        ' File.Exists is checked against the current working directory, so Help is disabled if the
        ' program starts from another folder.
        If System.IO.File.Exists(strHelpFile) = False Then btnHelp.Enabled = False

        'Find the directory where this help file exists.
        Dim strCD As String = System.IO.Directory.GetCurrentDirectory()

        ' Makes the HelpProvider's namespace absolute by putting the current directory in front of
        ' it.
        HelpProvider1.HelpNamespace = strCD & "\" & HelpProvider1.HelpNamespace

        'Player X starts the game.
        mintCurrentPlayer = 0

        ' Same order as New Game: load the tables, clear claims, shuffle, then show.
        Initialize()
        init_used()
        init_board()
        show_board()
        show_player(mintCurrentPlayer)

        'The user is permitted to choose the two factors.
        mblnFirstTime = True
        mblnGameOver = False

        'No factors are selected yet.
        mintNumberFactorsChosen = 0
        mintFirstFactor = 0
        mintSecondFactor = 0

    End Sub
#End Region

#Region " Extra Procedures "

#Region " Initialize "
    ''' <summary>
    ''' Fills the fixed tables each new game; mstrPolynomials and mstrProducts are parallel arrays
    ''' of the same length.
    ''' </summary>
    Private Sub Initialize()
        mstrPolynomials(0) = "   x² - 4  "
        mstrPolynomials(1) = "x² + x - 6 "
        mstrPolynomials(2) = "x² + 3x + 2"
        mstrPolynomials(3) = "x² + 4x + 3"
        mstrPolynomials(4) = "   x² - 9  "
        mstrPolynomials(5) = "x² - 6x + 9"
        mstrPolynomials(6) = "x² + 5x + 6"
        mstrPolynomials(7) = "x² + x - 2 "
        mstrPolynomials(8) = "x² - 4x + 3"
        mstrPolynomials(9) = "x² - 2x - 3"
        mstrPolynomials(10) = "x² - 3x + 2"
        mstrPolynomials(11) = "x² - x - 2 "
        mstrPolynomials(12) = "x² - x - 6 "
        mstrPolynomials(13) = "x² - 5x + 6"
        mstrPolynomials(14) = "x² + 2x - 3"
        mstrPolynomials(15) = "   x² - 1  "

        ' Each code lists the indexes in mstrFactors of the two factors. For example, "23" is "x +
        ' 2" times "x - 2", which is x² - 4 at index 0.
        mstrProducts(0) = "23"
        mstrProducts(1) = "34"
        mstrProducts(2) = "02"
        mstrProducts(3) = "04"
        mstrProducts(4) = "45"
        mstrProducts(5) = "55"
        mstrProducts(6) = "24"
        mstrProducts(7) = "12"
        mstrProducts(8) = "15"
        mstrProducts(9) = "05"
        mstrProducts(10) = "13"
        mstrProducts(11) = "03"
        mstrProducts(12) = "25"
        mstrProducts(13) = "35"
        mstrProducts(14) = "14"
        mstrProducts(15) = "01"

        ' Button k matches entry k - 1 here; check_product folds button 7 into index 5, and
        ' entries 5 and 6 are the same text.
        mstrFactors(0) = "x + 1"
        mstrFactors(1) = "x - 1"
        mstrFactors(2) = "x + 2"
        mstrFactors(3) = "x - 2"
        mstrFactors(4) = "x + 3"
        mstrFactors(5) = "x - 3"
        mstrFactors(6) = "x - 3"

        mstrPlayer_1 = "Player X"
        mstrPlayer_2 = "Player Y"

    End Sub
#End Region

#Region " init_used  "
    ''' <summary>
    ''' Clears both claim arrays for all sixteen positions. The flat index n maps to (n \ 4, n Mod
    ''' 4), the same mapping the square handler uses.
    ''' </summary>
    Private Sub init_used()
        Dim intCount As Integer   'Loop counter

        For intCount = 0 To 15
            'The board is not filled.
            mintUsed_row_column(intCount \ 4, intCount Mod 4) = 0
            mintUsed(intCount) = 0
        Next
    End Sub
#End Region

#Region " init_board "
    ''' <summary>
    ''' Shuffles by retrying: each square draws random indexes until it finds a quadratic not yet
    ''' placed, marks it in mintUsed, and copies its product code and text to that square. The loop
    ''' ends because there are sixteen squares and sixteen quadratics, but the loop needs mintUsed
    ''' to be all zero when it starts.
    ''' </summary>
    Private Sub init_board()
        Dim intRow, intColumn, intNumber As Integer    ' Loop counters
        Dim blnAvailable As Boolean  'Flag to indicate if the values are available.

        Randomize()
        For intRow = 0 To 3
            For intColumn = 0 To 3
                blnAvailable = True
                'Select randomly a number not yet selected, and put that number at the current square
                Do While blnAvailable = True
                    ' Int(Rnd() * 16 + 1) gives 1 to 16, so after subtracting 1 the index runs
                    ' from 0 to 15.
                    intNumber = CType(Int(Rnd() * 16 + 1), Integer) - 1
                    If mintUsed(intNumber) = 0 Then
                        mintUsed(intNumber) = 1
                        mstrBoardProducts((intRow * 4) + intColumn) = mstrProducts(intNumber)
                        mstrBoardPolynomials(intRow, intColumn) = mstrPolynomials(intNumber)
                        blnAvailable = False
                    End If
                Loop
            Next
        Next

        ' mintUsed was only used for placement marks here, so it is cleared before play uses it
        ' for claims.
        init_used()
    End Sub
#End Region

#Region " check_product "
    ''' <summary>
    ''' Turns two factor button numbers into a product code and compares it with the code stored for
    ''' the clicked square. The order of the picks doesn't matter, because the smaller index is
    ''' always written first.
    ''' </summary>
    Private Function check_product(ByVal first As Integer, ByVal second As Integer, ByVal guess As Integer) As Boolean
        Dim product As String

        first -= 1 'The bullets are actually one less than they seem.
        second -= 1 'The bullets are actually one less than they seem.

        'Pick them smaller number.
        If first > second Then
            Dim temp As Integer = first
            first = second
            second = temp
        End If

        ' Button 7 becomes index 6, which is folded into 5. So buttons 6 and 7 give indexes 5 and
        ' 5, code "55", which matches x² - 6x + 9.
        If second = 6 Then second = 5

        ' Joins the two digits as text; buttons 5 and 3 give 4 and 2, swapped to 2 and 4, code
        ' "24", which is the code for x² + 5x + 6.
        product = first & second

        If product = mstrBoardProducts(guess) Then
            Return True
        Else
            Return False
        End If
    End Function
#End Region

#Region " check_win "
    ''' <summary>
    ''' Tests all 24 runs of three in a row inside the 4x4 grid: two per row, two per column, and
    ''' eight diagonals. The first run found is painted red. Only the current player is tested.
    ''' </summary>
    Private Function check_win() As Boolean
        Dim intColumn As Integer  'Column loop counter
        Dim intCount As Integer
        Dim intRow As Integer

        ' The product of three cells equals 1 only if all three are X's value 1, and 8 only if all
        ' three are O's value 2. Any empty cell makes it 0, and a mix gives 2 or 4.
        If mintCurrentPlayer = 0 Then
            intCount = 1
        Else
            intCount = 8
        End If

        For intRow = 0 To 3
            If mintUsed_row_column(intRow, 0) * mintUsed_row_column(intRow, 1) * mintUsed_row_column(intRow, 2) = intCount Then
                fill_solid_sq(intRow, 0, System.Drawing.Color.Red)
                fill_solid_sq(intRow, 1, System.Drawing.Color.Red)
                fill_solid_sq(intRow, 2, System.Drawing.Color.Red)
                check_win = True
                Exit Function
            End If
            If mintUsed_row_column(intRow, 1) * mintUsed_row_column(intRow, 2) * mintUsed_row_column(intRow, 3) = intCount Then
                fill_solid_sq(intRow, 1, System.Drawing.Color.Red)
                fill_solid_sq(intRow, 2, System.Drawing.Color.Red)
                fill_solid_sq(intRow, 3, System.Drawing.Color.Red)
                check_win = True
                Exit Function
            End If
        Next

        For intColumn = 0 To 3
            If mintUsed_row_column(0, intColumn) * mintUsed_row_column(1, intColumn) * mintUsed_row_column(2, intColumn) = intCount Then
                fill_solid_sq(0, intColumn, System.Drawing.Color.Red)
                fill_solid_sq(1, intColumn, System.Drawing.Color.Red)
                fill_solid_sq(2, intColumn, System.Drawing.Color.Red)
                check_win = True
                Exit Function
            End If
            If mintUsed_row_column(1, intColumn) * mintUsed_row_column(2, intColumn) * mintUsed_row_column(3, intColumn) = intCount Then
                fill_solid_sq(1, intColumn, System.Drawing.Color.Red)
                fill_solid_sq(2, intColumn, System.Drawing.Color.Red)
                fill_solid_sq(3, intColumn, System.Drawing.Color.Red)
                check_win = True
                Exit Function
            End If
        Next

        ' intColumn 0 and 1 are the left starting columns. Each pass tests a down-right and a
        ' down-left diagonal starting on row 0, then the same pair starting on row 1.
        For intColumn = 0 To 1
            If mintUsed_row_column(0, intColumn) * mintUsed_row_column(1, intColumn + 1) * mintUsed_row_column(2, intColumn + 2) = intCount Then
                fill_solid_sq(0, intColumn, System.Drawing.Color.Red)
                fill_solid_sq(1, intColumn + 1, System.Drawing.Color.Red)
                fill_solid_sq(2, intColumn + 2, System.Drawing.Color.Red)
                check_win = True
                Exit Function
            End If
            If mintUsed_row_column(0, intColumn + 2) * mintUsed_row_column(1, intColumn + 1) * mintUsed_row_column(2, intColumn) = intCount Then
                fill_solid_sq(0, intColumn + 2, System.Drawing.Color.Red)
                fill_solid_sq(1, intColumn + 1, System.Drawing.Color.Red)
                fill_solid_sq(2, intColumn + 0, System.Drawing.Color.Red)
                check_win = True
                Exit Function
            End If
            If mintUsed_row_column(1, intColumn) * mintUsed_row_column(2, intColumn + 1) * mintUsed_row_column(3, intColumn + 2) = intCount Then
                fill_solid_sq(1, intColumn, System.Drawing.Color.Red)
                fill_solid_sq(2, intColumn + 1, System.Drawing.Color.Red)
                fill_solid_sq(3, intColumn + 2, System.Drawing.Color.Red)
                check_win = True
                Exit Function
            End If
            If mintUsed_row_column(1, intColumn + 2) * mintUsed_row_column(2, intColumn + 1) * mintUsed_row_column(3, intColumn) = intCount Then
                fill_solid_sq(1, intColumn + 2, System.Drawing.Color.Red)
                fill_solid_sq(2, intColumn + 1, System.Drawing.Color.Red)
                fill_solid_sq(3, intColumn + 0, System.Drawing.Color.Red)
                check_win = True
                Exit Function
            End If
        Next

        ' Reached only when no run of three matches the current player.
        check_win = False
    End Function
#End Region

#Region " show_board  "

    ''' <summary>
    ''' Copies the shuffled quadratic text to the buttons. It also removes the X and O marks, since
    ''' those were written into the same Text property.
    ''' </summary>
    Private Sub show_board()
        btnSquare0_0.Text = mstrBoardPolynomials(0, 0)
        btnSquare0_1.Text = mstrBoardPolynomials(0, 1)
        btnSquare0_2.Text = mstrBoardPolynomials(0, 2)
        btnSquare0_3.Text = mstrBoardPolynomials(0, 3)
        btnSquare1_0.Text = mstrBoardPolynomials(1, 0)
        btnSquare1_1.Text = mstrBoardPolynomials(1, 1)
        btnSquare1_2.Text = mstrBoardPolynomials(1, 2)
        btnSquare1_3.Text = mstrBoardPolynomials(1, 3)
        btnSquare2_0.Text = mstrBoardPolynomials(2, 0)
        btnSquare2_1.Text = mstrBoardPolynomials(2, 1)
        btnSquare2_2.Text = mstrBoardPolynomials(2, 2)
        btnSquare2_3.Text = mstrBoardPolynomials(2, 3)
        btnSquare3_0.Text = mstrBoardPolynomials(3, 0)
        btnSquare3_1.Text = mstrBoardPolynomials(3, 1)
        btnSquare3_2.Text = mstrBoardPolynomials(3, 2)
        btnSquare3_3.Text = mstrBoardPolynomials(3, 3)
    End Sub

#End Region

#Region " show_player "

    ''' <summary>
    ''' Shows whose turn it is and labels the factor group with X or O.
    ''' </summary>
    Private Sub show_player(ByVal player As Integer)
        If player = 0 Then
            lblPlayer.Text = "Player X's turn. Select two factors, and then select the corresponding quadratic."
            grpFactorsSelected.Text = "X's factors"
        Else
            lblPlayer.Text = "Player O's turn. Select two factors, and then select the corresponding quadratic."
            grpFactorsSelected.Text = "O's factors"
        End If
    End Sub
#End Region

#Region " fill_solid_sq "
    ''' <summary>
    ''' Sets only the text color of the square at (row, col); values outside 0 to 3 change nothing.
    ''' </summary>
    Private Sub fill_solid_sq(ByVal row As Integer, ByVal col As Integer, ByVal color As System.Drawing.Color)
        If row = 0 And col = 0 Then btnSquare0_0.ForeColor = color
        If row = 0 And col = 1 Then btnSquare0_1.ForeColor = color
        If row = 0 And col = 2 Then btnSquare0_2.ForeColor = color
        If row = 0 And col = 3 Then btnSquare0_3.ForeColor = color
        If row = 1 And col = 0 Then btnSquare1_0.ForeColor = color
        If row = 1 And col = 1 Then btnSquare1_1.ForeColor = color
        If row = 1 And col = 2 Then btnSquare1_2.ForeColor = color
        If row = 1 And col = 3 Then btnSquare1_3.ForeColor = color
        If row = 2 And col = 0 Then btnSquare2_0.ForeColor = color
        If row = 2 And col = 1 Then btnSquare2_1.ForeColor = color
        If row = 2 And col = 2 Then btnSquare2_2.ForeColor = color
        If row = 2 And col = 3 Then btnSquare2_3.ForeColor = color
        If row = 3 And col = 0 Then btnSquare3_0.ForeColor = color
        If row = 3 And col = 1 Then btnSquare3_1.ForeColor = color
        If row = 3 And col = 2 Then btnSquare3_2.ForeColor = color
        If row = 3 And col = 3 Then btnSquare3_3.ForeColor = color
    End Sub
#End Region

#Region " ShowMessage "
    ''' <summary>
    ''' All game messages share this modal OK-only box, so each handler waits until the user closes
    ''' it.
    ''' </summary>
    Private Sub ShowMessage(ByVal Message As String)

        MsgBox(Message, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Quadratic Bingo")
    End Sub
#End Region


#End Region

#End Region

End Class
