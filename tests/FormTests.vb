<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Plays the real form as a player would: clicks its buttons and answers its message boxes.
''' </summary>
Public Class FormTests
    Implements IDisposable

    Private ReadOnly mfrmGame As New QuadraticBingo.frmQuadraticBingo()

    Public Sub New()
        mfrmGame.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        mfrmGame.Dispose()
    End Sub

    Private Function Find(ByVal strName As String) As Button
        Return CType(mfrmGame.Controls.Find(strName, True)(0), Button)
    End Function

    Private Function Factor(ByVal intNumber As Integer) As Button
        Return Find("btnFactor" & intNumber)
    End Function

    Private Function Squares() As Button()
        Return Enumerable.Range(0, 16).Select(Function(i) Find("btnSquare" & i \ 4 & "_" & i Mod 4)).ToArray()
    End Function

    Private Function Label(ByVal strName As String) As String
        Return mfrmGame.Controls.Find(strName, True)(0).Text
    End Function

    ''' <summary>
    ''' Clicks the button and answers the message box that it opens, if any, with the named button.
    ''' Returns the box's message, or Nothing when no box opened. Under Mono the open box is a form
    ''' whose private fields msgbox_text and buttons hold its message and its buttons.
    ''' </summary>
    Private Function Click(ByVal btnTarget As Button, Optional ByVal strAnswer As String = "OK") As String
        Dim strMessage As String = Nothing
        Dim tmrAnswer As New Timer With {.Interval = 20}
        AddHandler tmrAnswer.Tick,
            Sub()
                For Each frmBox As Form In Application.OpenForms
                    Dim fldText = frmBox.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If fldText IsNot Nothing Then
                        tmrAnswer.Stop()
                        strMessage = CStr(fldText.GetValue(frmBox))
                        Dim btnButtons = CType(frmBox.GetType().GetField("buttons", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frmBox), Button())
                        btnButtons.First(Function(b) b IsNot Nothing AndAlso b.Text.Replace("&", "") = strAnswer).PerformClick()
                        Exit For
                    End If
                Next
            End Sub
        tmrAnswer.Start()
        btnTarget.PerformClick()
        tmrAnswer.Stop()
        Application.DoEvents()
        Return strMessage
    End Function

    ''' <summary>
    ''' The quadratic that two factor buttons multiply to, worked out from the buttons' own text
    ''' ("x + a" or "x - a") and written as the board writes it.
    ''' </summary>
    Private Function Quadratic(ByVal intFirst As Integer, ByVal intSecond As Integer) As String
        Dim a = CInt(Factor(intFirst).Text.Substring(1).Replace(" ", ""))
        Dim b = CInt(Factor(intSecond).Text.Substring(1).Replace(" ", ""))
        Dim strLinear = If(a + b = 0, "", If(a + b > 0, " + ", " - ") & If(Math.Abs(a + b) = 1, "", CStr(Math.Abs(a + b))) & "x")
        Return "x²" & strLinear & If(a * b > 0, " + ", " - ") & Math.Abs(a * b)
    End Function

    Private Function Square(ByVal strQuadratic As String) As Button
        Return Squares().Single(Function(s) s.Text.Trim() = strQuadratic)
    End Function

    Private Function Pick(ByVal intFirst As Integer, ByVal intSecond As Integer) As String
        Return If(Click(Factor(intFirst)), Click(Factor(intSecond)))
    End Function

    Private Function EnabledFactors() As Integer()
        Return Enumerable.Range(1, 7).Where(Function(i) Factor(i).Enabled).ToArray()
    End Function

    Private Function RedPositions() As Integer()
        Dim btnSquares = Squares()
        Return Enumerable.Range(0, 16).Where(Function(i) btnSquares(i).ForeColor = Drawing.Color.Red).ToArray()
    End Function

    ''' <summary>
    ''' A new board shows each quadratic once, in black, on X's turn, with no factor selected.
    ''' </summary>
    Private Sub AssertNewBoard()
        Dim strAll = From i In Enumerable.Range(1, 7) From j In Enumerable.Range(1, 7) Where i < j Select Quadratic(i, j)
        Assert.Equal(strAll.Distinct().OrderBy(Function(s) s), Squares().Select(Function(s) s.Text.Trim()).OrderBy(Function(s) s))
        Assert.Empty(RedPositions())
        Assert.StartsWith("Player X's turn", Label("lblPlayer"))
        Assert.Equal({"", ""}, {Label("lblFirstFactor"), Label("lblSecondFactor")})
        Assert.Equal({1, 2, 3, 4, 5, 6, 7}, EnabledFactors())
    End Sub

    ''' <summary>
    ''' Finds factor picks for the turns from the k-th on, where a turn claims its square when
    ''' blnClaims(k) is set and otherwise guesses it wrong. Each turn's first pick is one of the two
    ''' factors that the turn before used, and its second is neither. Returns Nothing when no picks
    ''' fit.
    ''' </summary>
    Private Function Plan(ByVal btnTurns As Button(), ByVal blnClaims As Boolean(), ByVal intPrevious As Integer(), Optional ByVal k As Integer = 0) As List(Of Integer())
        If k = btnTurns.Length Then Return New List(Of Integer())
        For Each u In If(intPrevious.Length = 0, Enumerable.Range(1, 7).ToArray(), intPrevious)
            For v = 1 To 7
                If v <> u AndAlso Not intPrevious.Contains(v) AndAlso (Quadratic(u, v) = btnTurns(k).Text.Trim()) = blnClaims(k) Then
                    Dim lstRest = Plan(btnTurns, blnClaims, {u, v}, k + 1)
                    If lstRest IsNot Nothing Then
                        lstRest.Insert(0, {u, v})
                        Return lstRest
                    End If
                End If
            Next
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Plays until X (or O) claims the three squares at the given positions, row * 4 + column, the
    ''' other player guessing wrong in between. Returns the last message.
    ''' </summary>
    Private Function Win(ByVal intLine As Integer(), ByVal blnX As Boolean) As String
        Dim btnSquares = Squares()
        Dim btnSpare = btnSquares.Where(Function(s, i) Not intLine.Contains(i)).First()
        Dim btnTurns As New List(Of Button)
        Dim blnClaims As New List(Of Boolean)
        For Each intPosition In intLine
            If btnTurns.Count > 0 OrElse Not blnX Then
                btnTurns.Add(btnSpare)
                blnClaims.Add(False)
            End If
            btnTurns.Add(btnSquares(intPosition))
            blnClaims.Add(True)
        Next
        Dim strMessage As String = Nothing
        For Each intPair In Plan(btnTurns.ToArray(), blnClaims.ToArray(), {})
            Pick(intPair(0), intPair(1))
            strMessage = Click(btnTurns(0))
            btnTurns.RemoveAt(0)
        Next
        Return strMessage
    End Function

    <Fact>
    Public Sub StartShowsEachQuadraticOnceOnXsTurnWithNoFactorSelected()
        AssertNewBoard()
    End Sub

    <Fact>
    Public Sub TwoFactorPicksShowAndDisableAThirdIsRefused()
        Assert.Null(Pick(2, 5))
        Assert.Equal({"x - 1", "x + 3"}, {Label("lblFirstFactor"), Label("lblSecondFactor")})
        Assert.Equal({1, 3, 4, 6, 7}, EnabledFactors())
        Assert.Equal("You have selected two factors.  Now select a quadratic.", Click(Factor(1)))
        Assert.Equal("x - 1", Label("lblFirstFactor"))
    End Sub

    <Fact>
    Public Sub ClaimsMarkRightGuessesRefuseOthersAndPassTheTurn()
        ' Buttons 6 and 7 both read "x - 3", so together they give (x - 3)².
        Dim btnFirst = Square(Quadratic(6, 7))
        Assert.Equal("You must first select two factors.", Click(btnFirst))
        Click(Factor(7))
        Assert.Equal("You must first select two factors.", Click(btnFirst))
        Click(Factor(6))
        Assert.Null(Click(btnFirst))
        Assert.Equal("XXXXXXX", btnFirst.Text)
        Assert.StartsWith("Player O's turn", Label("lblPlayer"))
        Assert.Equal({6, 7}, EnabledFactors())

        ' A turn's first pick must be one of the two factors just used, and its second neither.
        Click(Factor(6))
        Assert.Equal({1, 2, 3, 4, 5}, EnabledFactors())
        Click(Factor(1))
        Dim btnOther = Square(Quadratic(2, 6))
        Assert.Equal("No. They are not factors.", Click(btnOther))
        Assert.Equal(Quadratic(2, 6), btnOther.Text.Trim())
        Assert.StartsWith("Player X's turn", Label("lblPlayer"))
        Assert.Equal({1, 6}, EnabledFactors())
        Click(Factor(6))
        Assert.Equal({2, 3, 4, 5, 7}, EnabledFactors())

        Click(Factor(3))
        Assert.Equal("Already used! Try again.", Click(btnFirst))
        Assert.Equal("No. They are not factors.", Click(btnOther))
        Pick(6, 2)
        Assert.Null(Click(btnOther))
        Assert.Equal("OOOOOOO", btnOther.Text)
    End Sub

    ' A row, a column and both diagonal directions, won by either player.
    <Theory, InlineData(5, 6, 7, True), InlineData(2, 6, 10, False), InlineData(4, 9, 14, True), InlineData(2, 5, 8, False)>
    Public Sub ThreeInALineWinsAndEndsTheGame(ByVal a As Integer, ByVal b As Integer, ByVal c As Integer, ByVal blnX As Boolean)
        Assert.Equal(If(blnX, "Well done. X wins.", "Well done. O wins."), Win({a, b, c}, blnX))
        Assert.Equal({a, b, c}, RedPositions())
        Assert.Empty(EnabledFactors())
        Assert.Equal("Either Exit or start a New Game.", Click(Squares()(15)))
    End Sub

    <Fact>
    Public Sub NewGameAsksThenDealsAFreshBoardForX()
        Win({0, 1, 2}, False)
        Assert.Equal("Are you sure you want to start a new game?", Click(Find("btnNewGame"), "No"))
        Assert.Equal({0, 1, 2}, RedPositions())
        Assert.Equal("OOOOOOO", Squares()(0).Text)

        Click(Find("btnNewGame"), "Yes")
        AssertNewBoard()
        Pick(1, 3)
        Dim btnSquare = Square(Quadratic(1, 3))
        Assert.Null(Click(btnSquare))
        Assert.Equal("XXXXXXX", btnSquare.Text)
    End Sub

    <Fact>
    Public Sub ExitAsksAndClosesOnlyOnYes()
        Assert.Equal("Are you sure you want to exit?", Click(Find("btnExit"), "No"))
        Assert.True(mfrmGame.Visible)
        Click(Find("btnExit"), "Yes")
        Assert.True(mfrmGame.IsDisposed)
    End Sub

    <Fact>
    Public Sub AboutShowsNameVersionAndDate()
        Dim strMessage = Click(Find("btnAbout"))
        Assert.StartsWith("Quadratic Bingo", strMessage)
        Assert.Contains("Version 1.05" & vbCrLf & "March 7, 2005", strMessage)
    End Sub

    <Fact>
    Public Sub HelpIsEnabledOnlyWhenTheHelpFileIsInTheCurrentDirectory()
        Dim strStart = Environment.CurrentDirectory
        Dim strEmpty = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Try
            ' The build copies the help file beside the program, and on beside the tests.
            For Each strFolder In {AppDomain.CurrentDomain.BaseDirectory, strEmpty}
                Environment.CurrentDirectory = strFolder
                Using frmGame As New QuadraticBingo.frmQuadraticBingo()
                    frmGame.Show()
                    Assert.Equal(strFolder <> strEmpty, frmGame.Controls.Find("btnHelp", True)(0).Enabled)
                End Using
            Next
        Finally
            Environment.CurrentDirectory = strStart
            IO.Directory.Delete(strEmpty)
        End Try
    End Sub
End Class
