Imports System.Reflection

''' <summary>
''' Drives the real main window as a player does: button clicks, the generated boxes' and pawns'
''' own click and mouse events, arrow keys through the form's key handling, and answers to the
''' confirmation dialogs.
''' </summary>
Public Class FrmMainTest
    Implements IDisposable

    Private Shared ReadOnly PALE_YELLOW As Color = Color.FromArgb(255, 255, 192)
    ''' <summary>
    ''' Stations painted this back colour carry two boxes in four-player mode; after the
    ''' three-player reset the two named here turn white and keep one box.
    ''' </summary>
    Private ReadOnly form As New FrmMain()

    ''' <summary>
    ''' Showing the form creates its handle, which Press needs, and lays out the generated controls;
    ''' DoEvents runs the queued messages before the first assertion.
    ''' </summary>
    Public Sub New()
        form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Searches nested containers too, so text boxes inside PanelScore are found; an unknown name
    ''' throws on the (0) index, and a control of the wrong type throws at DirectCast.
    ''' </summary>
    Private Function Find(Of T As Control)(name As String) As T
        Return DirectCast(form.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>
    ''' PerformClick raises Click only when the button can be selected, so hidden or disabled
    ''' buttons do nothing here.
    ''' </summary>
    Private Sub Click(name As String)
        Find(Of Button)(name).PerformClick()
    End Sub

    ''' <summary>Answers the next confirmation dialog with the button of this caption.</summary>
    Private Sub Answer(caption As String)
        ' A modal dialog blocks this thread, so Answer must be called before the click that opens
        ' it; the timer ticks on the dialog's own message loop every 50 ms.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                ' Checks every open form except the main window for a direct child button whose
                ' text equals the caption; the timer is disposed before clicking, so it answers
                ' only one dialog.
                For Each dialog As Form In Application.OpenForms
                    If dialog Is form Then Continue For
                    For Each button In dialog.Controls.OfType(Of Button)()
                        If button.Text = caption Then
                            timer.Dispose()
                            button.PerformClick()
                            Return
                        End If
                    Next
                Next
            End Sub
        timer.Start()
    End Sub

    Private Sub Press(key As Keys)
        ' &H100 is the Win32 key-down message; PreProcessMessage sends it through the form's key
        ' preprocessing, so arrow keys reach the form without real keyboard focus.
        Dim msg As Message = Message.Create(form.Handle, &H100, New IntPtr(key), IntPtr.Zero)
        form.PreProcessMessage(msg)
    End Sub

    Private Shared Sub Raise(ctrl As Control, handler As String, e As EventArgs)
        ' Calls the protected OnXxx method by reflection, so the control's own handlers fire as
        ' they would for real input.
        ctrl.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctrl, {e})
    End Sub

    Private Function Boxes() As List(Of Label)
        ' Only direct children of the form, in Controls order, so an index such as Boxes()(3)
        ' names the same box until boxes are added or removed.
        Return form.Controls.OfType(Of Label)().Where(Function(c) c.Name.StartsWith("LblChk")).ToList()
    End Function

    Private Function BoxesAt(station As String) As List(Of Label)
        Dim eki = Find(Of Label)(station)
        ' A box belongs to a station when its top is 19 px above the station label and its left is
        ' equal or 60 px right; a station at (100, 200) owns boxes at top 181, left 100 or 160.
        Return Boxes().Where(Function(b) b.Top = eki.Top - 19 AndAlso
                                 (b.Left = eki.Left + 60 OrElse b.Left = eki.Left)).ToList()
    End Function

    Private Function Pawns() As List(Of PictureBox)
        ' Pawns are the unnamed picture boxes, which sets them apart from named pictures such as
        ' PicIruka.
        Return form.Controls.OfType(Of PictureBox)().Where(Function(p) p.Name = "").ToList()
    End Function

    Private Function Text(name As String) As String
        Return Find(Of Control)(name).Text
    End Function

    Private Sub Mark(box As Label, turn As String)
        ' The turn is selected first, so the click colours the box with that turn's colour.
        Find(Of RadioButton)(turn).Checked = True
        Raise(box, "OnClick", EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub OpensInFourPlayerMode()
        Assert.Equal(4, Pawns().Count)
        Dim pawnArea = Find(Of Label)("LblPlayersPawn").Bounds
        Assert.All(Pawns(), Sub(p) Assert.True(pawnArea.Contains(p.Bounds)))
        Dim stations = form.Controls.OfType(Of Label)().Where(Function(c) c.Name.StartsWith("LblEki")).ToList()
        For Each eki In stations
            Assert.Equal(If(eki.BackColor = PALE_YELLOW, 2, 1), BoxesAt(eki.Name).Count)
        Next
        ' With the per-station counts above, this total shows that every box sits at some station:
        ' one per station plus one more for each pale yellow station.
        Assert.Equal(Boxes().Count, stations.Count + stations.Where(Function(e) e.BackColor = PALE_YELLOW).Count())
        Assert.All(Boxes(), Sub(b) Assert.Equal(Color.White, b.BackColor))
        Assert.Equal(PALE_YELLOW, Find(Of Label)("LblEkiKanayama").BackColor)
        Assert.Equal(PALE_YELLOW, Find(Of Label)("LblEkiHeiandori").BackColor)
        Assert.True(Find(Of RadioButton)("RdoRed").Checked)
        Assert.True(Find(Of RadioButton)("RdoBlue").Visible)
        Assert.Equal({"0", "0", "0", "0"}, {Text("LblPointRed"), Text("LblPointGreen"), Text("LblPointYellow"), Text("LblPointBlue")})
        Assert.Equal("", Text("LblDice1") & Text("LblDice2") & Text("LblDice3") & Text("LblDice4"))
        Assert.False(Find(Of Panel)("PanelScore").Visible)
    End Sub

    <Fact>
    Public Sub ThreePlayerResetHidesBlueAndTheSecondLinesAndClearsTheGame()
        Click("BtnScore")
        ' The mark and the roll give the reset something to clear; answering No must leave both in
        ' place.
        Mark(Boxes()(0), "RdoGreen")
        Click("BtnRoll4")
        Answer("No")
        Click("Btn3Players")
        Assert.Equal(4, Pawns().Count)
        Assert.Equal(Color.Green, Boxes()(0).BackColor)

        Answer("Yes")
        Click("Btn3Players")
        Assert.Equal(3, Pawns().Count)
        For Each name In {"RdoBlue", "LblPointBlue", "LblBlue", "TxtScoreBlue1", "TxtScoreBlue5", "LblScoreBlue",
                          "LblEkiMK02", "LblEkiKD01", "LblSenroMK02", "LblSenroKD01", "LblMeikosen1", "PicIruka"}
            Assert.False(Find(Of Control)(name).Visible, name)
        Next
        Assert.True(Find(Of RadioButton)("RdoRed").Checked)
        Assert.Empty(BoxesAt("LblEkiMK02"))
        Assert.Empty(BoxesAt("LblEkiKD01"))
        For Each name In {"LblEkiKanayama", "LblEkiHeiandori"}
            Assert.Equal(Color.White, Find(Of Label)(name).BackColor)
            Assert.Single(BoxesAt(name))
        Next
        ' Three-player mode shifts both buttons 39 px left of their four-player places, 121 and
        ' 172.
        Assert.Equal(82, Find(Of Button)("BtnTotal").Left)
        Assert.Equal(133, Find(Of Button)("BtnClear").Left)
        Assert.All(Boxes(), Sub(b) Assert.Equal(Color.White, b.BackColor))
        Assert.Equal("0", Text("LblPointGreen"))
        Assert.Equal("", Text("LblDice3"))
    End Sub

    <Fact>
    Public Sub FourPlayerResetRestoresTheLayoutAndClearsEvenInFourPlayerMode()
        ' Counted before any reset, so the return to four players must restore exactly the opening
        ' number of boxes.
        Dim boxCount = Boxes().Count
        Click("BtnScore")
        Answer("Yes")
        Click("Btn3Players")
        Answer("Yes")
        Click("Btn4Players")
        Assert.Equal(4, Pawns().Count)
        Assert.Equal(boxCount, Boxes().Count)
        For Each name In {"RdoBlue", "LblPointBlue", "LblScoreBlue", "LblEkiMK02", "LblEkiKD01", "LblKamiiidasen2", "PicIruka"}
            Assert.True(Find(Of Control)(name).Visible, name)
        Next
        Assert.False(Find(Of PictureBox)("PicIruka2").Visible)
        Assert.Equal(2, BoxesAt("LblEkiKanayama").Count)
        Assert.Equal(121, Find(Of Button)("BtnTotal").Left)
        Assert.Equal(172, Find(Of Button)("BtnClear").Left)

        ' Btn4Players resets even when four-player mode is already active: the mark, the turn and
        ' the blue sheet are cleared, and row 1 is recounted to 0 from the marks.
        Mark(Boxes()(3), "RdoBlue")
        Find(Of TextBox)("TxtScoreBlue2").Text = "8"
        Answer("Yes")
        Click("Btn4Players")
        Assert.Equal(Color.White, Boxes()(3).BackColor)
        Assert.True(Find(Of RadioButton)("RdoRed").Checked)
        Assert.Equal({"0", "", "0"}, {Text("TxtScoreBlue1"), Text("TxtScoreBlue2"), Text("LblScoreBlue")})
        Assert.Equal("0", Text("LblPointBlue"))
    End Sub

    <Fact>
    Public Sub DiceFollowTheirRolls()
        ' Eight passes sample several random rolls. BtnRoll1 shows doubles once, otherwise lower
        ' then higher; 5 and 2 give "2", "5".
        For i As Integer = 1 To 8
            Click("BtnRoll1")
            Dim a As Integer = Text("LblDice1"), b As Integer = Text("LblDice2")
            Assert.InRange(a, 1, 6)
            Assert.InRange(b, 1, 6)
            If a = b Then
                Assert.Equal({a.ToString(), ""}, {Text("LblDice3"), Text("LblDice4")})
            Else
                Assert.Equal({Math.Min(a, b).ToString(), Math.Max(a, b).ToString()}, {Text("LblDice3"), Text("LblDice4")})
            End If

            Click("BtnRoll2")
            a = Text("LblDice1")
            Assert.InRange(a, 1, 6)
            Assert.Equal("", Text("LblDice2"))
            ' BtnRoll2 pairs one die with its opposite face 7 - a, in ascending order; a = 2 gives
            ' "2", "5".
            Assert.Equal({Math.Min(a, 7 - a).ToString(), Math.Max(a, 7 - a).ToString()}, {Text("LblDice3"), Text("LblDice4")})

            Click("BtnRoll3")
            ' String-to-Integer assignment converts implicitly and throws if a dice label is
            ' empty; BtnRoll3 shows the difference and the sum, so 5 and 2 give "3", "7".
            a = Text("LblDice1") : b = Text("LblDice2")
            If a = b Then
                Assert.Equal({a.ToString(), ""}, {Text("LblDice3"), Text("LblDice4")})
            Else
                Assert.Equal({Math.Abs(a - b).ToString(), (a + b).ToString()}, {Text("LblDice3"), Text("LblDice4")})
            End If

            Click("BtnRoll4")
            a = Text("LblDice1")
            Assert.InRange(a, 1, 6)
            ' BtnRoll4 shows one die in both LblDice1 and LblDice3 and clears the other two.
            Assert.Equal({"", a.ToString(), ""}, {Text("LblDice2"), Text("LblDice3"), Text("LblDice4")})
        Next
    End Sub

    <Fact>
    Public Sub ArrowKeysCycleTheTurnAndSkipBlueWithThreePlayers()
        ' Right steps Red, Green, Yellow, Blue and back to Red; Left steps backwards.
        For Each turn In {"RdoGreen", "RdoYellow", "RdoBlue", "RdoRed"}
            Press(Keys.Right)
            Assert.True(Find(Of RadioButton)(turn).Checked, turn)
        Next
        Press(Keys.Left)
        Assert.True(Find(Of RadioButton)("RdoBlue").Checked)

        Answer("Yes")
        Click("Btn3Players")
        ' The reset puts the turn on Red, so Left goes to Yellow and Right wraps back to Red,
        ' skipping the hidden Blue.
        Press(Keys.Left)
        Assert.True(Find(Of RadioButton)("RdoYellow").Checked)
        Press(Keys.Right)
        Assert.True(Find(Of RadioButton)("RdoRed").Checked)
    End Sub

    <Fact>
    Public Sub MarksTakeTheTurnColourAndAreRecountedIntoTheSheet()
        Dim box = Boxes()(0)
        ' Row 1 holds the mark count and is overwritten on every mark; row 2 keeps 3, so marking
        ' gives 1 + 3 = 4 and unmarking gives 0 + 3 = 3.
        Find(Of TextBox)("TxtScoreRed1").Text = "9"
        Find(Of TextBox)("TxtScoreRed2").Text = "3"
        Mark(box, "RdoRed")
        Assert.Equal(Color.Red, box.BackColor)
        Assert.Equal({"1", "1", "4"}, {Text("LblPointRed"), Text("TxtScoreRed1"), Text("LblScoreRed")})
        Mark(box, "RdoRed")
        Assert.Equal(Color.White, box.BackColor)
        Assert.Equal({"0", "0", "3"}, {Text("LblPointRed"), Text("TxtScoreRed1"), Text("LblScoreRed")})

        Mark(box, "RdoRed")
        ' A marked box clicked on another colour's turn changes colour, moving the point from Red
        ' to Green; Yellow's colour is Color.Gold.
        Mark(box, "RdoGreen")
        Assert.Equal(Color.Green, box.BackColor)
        Assert.Equal({"0", "1"}, {Text("LblPointRed"), Text("LblPointGreen")})
        Mark(Boxes()(1), "RdoYellow")
        Mark(Boxes()(2), "RdoBlue")
        Assert.Equal(Color.Gold, Boxes()(1).BackColor)
        Assert.Equal({"1", "1", "1"}, {Text("LblPointGreen"), Text("LblPointYellow"), Text("LblPointBlue")})
        Assert.Equal({"1", "1"}, {Text("TxtScoreBlue1"), Text("LblScoreBlue")})
    End Sub

    <Fact>
    Public Sub ScoreSheetShowsTotalsAndClears()
        Click("BtnScore")
        Assert.True(Find(Of Panel)("PanelScore").Visible)
        Assert.Equal("手書スコア" & vbCrLf & "OFFにする", Text("BtnScore"))

        ' Empty and non-numeric cells count as zero: 1 + 2 + 10 = 13, and a negative cell is added
        ' as it stands, so blue gets 1 + 2 - 4 = -1.
        Dim values = {"1", "2", "", "abc", "10"}
        For row As Integer = 1 To 5
            For Each team In {"Red", "Green", "Yellow", "Blue"}
                Find(Of TextBox)("TxtScore" & team & row).Text = values(row - 1)
            Next
        Next
        Find(Of TextBox)("TxtScoreBlue5").Text = "-4"
        Click("BtnTotal")
        Assert.Equal({"13", "13", "13", "-1"}, {Text("LblScoreRed"), Text("LblScoreGreen"), Text("LblScoreYellow"), Text("LblScoreBlue")})

        Mark(Boxes()(0), "RdoYellow")
        ' Clear empties rows 2 to 5 and every total, then writes row 1 and the total from the mark
        ' counts: yellow 1, red 0.
        Click("BtnClear")
        Assert.Equal({"1", "", "", "", "", "1"}, {Text("TxtScoreYellow1"), Text("TxtScoreYellow2"), Text("TxtScoreYellow3"),
                                                  Text("TxtScoreYellow4"), Text("TxtScoreYellow5"), Text("LblScoreYellow")})
        Assert.Equal({"0", "", "0"}, {Text("TxtScoreRed1"), Text("TxtScoreRed5"), Text("LblScoreRed")})
        Click("BtnScore")
        Assert.False(Find(Of Panel)("PanelScore").Visible)
        ' The caption toggles between two texts that differ only in the second line.
        Assert.Equal("手書スコア" & vbCrLf & "ONにする", Text("BtnScore"))
    End Sub

    <Fact>
    Public Sub PawnFollowsTheMouseUntilReleased()
        Dim pawn = Pawns()(0)
        Dim start = pawn.Location
        ' Mouse coordinates are relative to the pawn; pressing at (5, 5) and moving to (15, 8)
        ' shifts it by (10, 3), keeping the grab point under the cursor.
        Raise(pawn, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Raise(pawn, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 15, 8, 0))
        Assert.Equal(New Point(start.X + 10, start.Y + 3), pawn.Location)
        Raise(pawn, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        ' After release, moves are ignored, and a right-button press never starts a drag.
        Raise(pawn, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 30, 30, 0))
        Assert.Equal(New Point(start.X + 10, start.Y + 3), pawn.Location)

        Raise(pawn, "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
        Raise(pawn, "OnMouseMove", New MouseEventArgs(MouseButtons.Right, 0, 30, 30, 0))
        Assert.Equal(New Point(start.X + 10, start.Y + 3), pawn.Location)
    End Sub

    <Fact>
    Public Sub PictureHidesOnlyOnYes()
        Answer("Yes")
        ' The test switches to three players before looking up PicIruka2; the four-player test
        ' shows this picture hidden.
        Click("Btn3Players")
        Dim picture = Find(Of PictureBox)("PicIruka2")
        Answer("No")
        Raise(picture, "OnClick", EventArgs.Empty)
        Assert.True(picture.Visible)
        Answer("Yes")
        Raise(picture, "OnClick", EventArgs.Empty)
        Assert.False(picture.Visible)
    End Sub

    <Fact>
    Public Sub ExitAsksFirst()
        Answer("No")
        Click("BtnExit")
        ' Answering No leaves the window open; Yes disposes it, and a second Dispose in the test's
        ' Dispose has no further effect.
        Assert.True(form.Visible)
        Answer("Yes")
        Click("BtnExit")
        Assert.True(form.IsDisposed)
    End Sub
End Class
