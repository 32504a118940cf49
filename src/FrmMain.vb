' Runs a board-game helper window. The player-count buttons rebuild the board through
' InitializePawn, the dice buttons fill four labels with differently derived roll results, and
' square pawns generated for each player can be dragged. Clickable check squares placed over the
' LblEki labels are coloured by the active team and counted into per-team points. Those points
' seed the first row of a five-row hand-written score table that CalcTotal sums per team. State
' lives in m_currentPlayers, which must be set before InitializePawn runs, and in control
' properties: BackColor serves as both display and data for the check squares, the player buttons
' and the COLOR_NORIKAE labels.
Imports System.ComponentModel

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Marks the player-count button that is not active; the button handlers compare against it to
    ''' pick their confirmation text.
    ''' </summary>
    Private Shared ReadOnly COLOR_NON_SELECT As Color = Color.FromArgb(255, 224, 192)
    ''' <summary>
    ''' Marks the player-count button that matches m_currentPlayers.
    ''' </summary>
    Private Shared ReadOnly COLOR_SELECTED As Color = Color.FromArgb(255, 160, 64)
    ''' <summary>
    ''' Besides colouring labels, this value decides placement: InitializePawn gives any LblEki
    ''' label whose BackColor equals it a second check square.
    ''' </summary>
    Private Shared ReadOnly COLOR_NORIKAE As Color = Color.FromArgb(255, 255, 192)

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub FrmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The Manual start position is required for the fixed Location of (0, 0) to be honoured.
        Me.StartPosition = FormStartPosition.Manual
        Me.Location = New Point(0, 0)
        Me.DoubleBuffered = True

        ' Four players is the default, and it must be set before InitializePawn reads it.
        m_currentPlayers = 4
        PanelScore.Visible = False
        InitializePawn()
    End Sub

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Dim result As DialogResult =
            MessageBox.Show("ゲームを終了しますか？", "確認",
                            MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = Windows.Forms.DialogResult.Yes Then
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' Either answer path reinitializes on Yes, even when four players is already selected, so this
    ''' button also serves as a full reset that clears points, checks and scores.
    ''' </summary>
    Private Sub Btn4Players_Click(sender As Object, e As EventArgs) Handles Btn4Players.Click
        Dim msg As String
        ' Text is chosen by button colour: COLOR_NON_SELECT means four-player mode is not the
        ' current mode.
        If Btn4Players.BackColor = COLOR_NON_SELECT Then
            msg = "４人プレイにします。初期化しますか？"
        Else
            msg = "すでに４人プレイです。初期化しますか？"
        End If
        Dim result As DialogResult =
            MessageBox.Show(msg, "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = Windows.Forms.DialogResult.Yes Then
            m_currentPlayers = 4
            InitializePawn()
        End If
    End Sub

    ''' <summary>
    ''' Mirrors Btn4Players_Click with a count of three, which hides the RdoBlue team and the
    ''' LblEkiMK/LblEkiKD labels on rebuild.
    ''' </summary>
    Private Sub Btn3Players_Click(sender As Object, e As EventArgs) Handles Btn3Players.Click
        Dim msg As String
        If Btn3Players.BackColor = COLOR_NON_SELECT Then
            msg = "３人プレイにします。初期化しますか？"
        Else
            msg = "すでに３人プレイです。初期化しますか？"
        End If
        Dim result As DialogResult =
            MessageBox.Show(msg, "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = Windows.Forms.DialogResult.Yes Then
            m_currentPlayers = 3
            InitializePawn()
        End If
    End Sub

    ''' <summary>
    ''' Shows two dice in LblDice1/2 and puts the smaller value in LblDice3 and the larger in
    ''' LblDice4. For example, a roll of 5 and 2 gives 2 and 5. A double shows its value once, with
    ''' LblDice4 left blank.
    ''' </summary>
    Private Sub BtnRoll1_Click(sender As Object, e As EventArgs) Handles BtnRoll1.Click
        LblDice1.Text = ""
        LblDice2.Text = ""
        LblDice3.Text = ""
        LblDice4.Text = ""
        ' Refresh paints the blanked labels at once, and the 200 ms pause keeps them empty long
        ' enough to see, so a roll that repeats the previous numbers still visibly changes. The
        ' pause blocks the UI thread.
        LblDice1.Refresh()
        LblDice2.Refresh()
        LblDice3.Refresh()
        LblDice4.Refresh()
        System.Threading.Thread.Sleep(200)

        Dim rnd As New Random
        ' Next's upper bound is exclusive, so each die is 1 to 6.
        Dim dice1 As Integer = rnd.Next(1, 7)
        Dim dice2 As Integer = rnd.Next(1, 7)
        LblDice1.Text = dice1.ToString
        LblDice2.Text = dice2.ToString
        If dice1 < dice2 Then
            LblDice3.Text = dice1.ToString
            LblDice4.Text = dice2.ToString
        ElseIf dice1 > dice2 Then
            LblDice3.Text = dice2.ToString
            LblDice4.Text = dice1.ToString
        Else
            LblDice3.Text = dice1.ToString
            LblDice4.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' One die paired with 7 minus its value, ordered small to large. A roll of 5 gives 2 and 5; a
    ''' roll of 3 gives 3 and 4. Both results always show, because d and 7-d can never be equal.
    ''' </summary>
    Private Sub BtnRoll2_Click(sender As Object, e As EventArgs) Handles BtnRoll2.Click
        LblDice1.Text = ""
        LblDice2.Text = ""
        LblDice3.Text = ""
        LblDice4.Text = ""
        LblDice1.Refresh()
        LblDice2.Refresh()
        LblDice3.Refresh()
        LblDice4.Refresh()
        System.Threading.Thread.Sleep(200)

        Dim rnd As New Random
        Dim dice1 As Integer = rnd.Next(1, 7)
        LblDice1.Text = dice1.ToString
        LblDice2.Text = ""
        If dice1 <= 3 Then
            LblDice3.Text = dice1.ToString
            LblDice4.Text = (7 - dice1).ToString
        Else
            LblDice3.Text = (7 - dice1).ToString
            LblDice4.Text = dice1.ToString
        End If
    End Sub

    ''' <summary>
    ''' LblDice3 gets the difference of two dice and LblDice4 their sum. For example, 2 and 5 give 3
    ''' and 7. A double shows only the die value, not 0 and the sum.
    ''' </summary>
    Private Sub BtnRoll3_Click(sender As Object, e As EventArgs) Handles BtnRoll3.Click
        LblDice1.Text = ""
        LblDice2.Text = ""
        LblDice3.Text = ""
        LblDice4.Text = ""
        LblDice1.Refresh()
        LblDice2.Refresh()
        LblDice3.Refresh()
        LblDice4.Refresh()
        System.Threading.Thread.Sleep(200)

        Dim rnd As New Random
        Dim dice1 As Integer = rnd.Next(1, 7)
        Dim dice2 As Integer = rnd.Next(1, 7)
        LblDice1.Text = dice1.ToString
        LblDice2.Text = dice2.ToString
        If dice1 = dice2 Then
            LblDice3.Text = dice1.ToString
            LblDice4.Text = ""
        ElseIf dice1 < dice2 Then
            LblDice3.Text = (dice2 - dice1).ToString
            LblDice4.Text = (dice1 + dice2).ToString
        Else
            LblDice3.Text = (dice1 - dice2).ToString
            LblDice4.Text = (dice1 + dice2).ToString
        End If
    End Sub

    ''' <summary>
    ''' One die whose value is repeated in LblDice3 as the only result.
    ''' </summary>
    Private Sub BtnRoll4_Click(sender As Object, e As EventArgs) Handles BtnRoll4.Click
        LblDice1.Text = ""
        LblDice2.Text = ""
        LblDice3.Text = ""
        LblDice4.Text = ""
        LblDice1.Refresh()
        LblDice2.Refresh()
        LblDice3.Refresh()
        LblDice4.Refresh()
        System.Threading.Thread.Sleep(200)

        Dim rnd As New Random
        Dim dice1 As Integer = rnd.Next(1, 7)
        LblDice1.Text = dice1.ToString
        LblDice2.Text = ""
        LblDice3.Text = dice1.ToString
        LblDice4.Text = ""
    End Sub

    ''' <summary>
    ''' Toggles the score panel, and the button caption describes the action the next click will
    ''' take.
    ''' </summary>
    Private Sub BtnScore_Click(sender As Object, e As EventArgs) Handles BtnScore.Click
        If PanelScore.Visible Then
            PanelScore.Visible = False
            BtnScore.Text = "手書スコア" & vbCrLf & "ONにする"
        Else
            PanelScore.Visible = True
            BtnScore.Text = "手書スコア" & vbCrLf & "OFFにする"
        End If
    End Sub

    Private Sub BtnTotal_Click(sender As Object, e As EventArgs) Handles BtnTotal.Click
        CalcTotal()
    End Sub

    ''' <summary>
    ''' Sums the five entry boxes of each team into its total label. Blank or non-numeric entries
    ''' are skipped rather than treated as errors, and negative numbers are accepted. For example,
    ''' "3", "", "x", "-1" and "2" total 4. The four team blocks are identical apart from the
    ''' controls they use.
    ''' </summary>
    Private Sub CalcTotal()
        Dim totalValue As Integer
        Dim eachValue As Integer

        totalValue = 0
        If Integer.TryParse(TxtScoreRed1.Text, eachValue) Then
            totalValue += eachValue
        End If
        If Integer.TryParse(TxtScoreRed2.Text, eachValue) Then
            totalValue += eachValue
        End If
        If Integer.TryParse(TxtScoreRed3.Text, eachValue) Then
            totalValue += eachValue
        End If
        If Integer.TryParse(TxtScoreRed4.Text, eachValue) Then
            totalValue += eachValue
        End If
        If Integer.TryParse(TxtScoreRed5.Text, eachValue) Then
            totalValue += eachValue
        End If
        LblScoreRed.Text = totalValue.ToString

        totalValue = 0
        If Integer.TryParse(TxtScoreGreen1.Text, eachValue) Then
            totalValue += eachValue
        End If
        If Integer.TryParse(TxtScoreGreen2.Text, eachValue) Then
            totalValue += eachValue
        End If
        If Integer.TryParse(TxtScoreGreen3.Text, eachValue) Then
            totalValue += eachValue
        End If
        If Integer.TryParse(TxtScoreGreen4.Text, eachValue) Then
            totalValue += eachValue
        End If
        If Integer.TryParse(TxtScoreGreen5.Text, eachValue) Then
            totalValue += eachValue
        End If
        LblScoreGreen.Text = totalValue.ToString

        totalValue = 0
        If Integer.TryParse(TxtScoreYellow1.Text, eachValue) Then
            totalValue += eachValue
        End If
        If Integer.TryParse(TxtScoreYellow2.Text, eachValue) Then
            totalValue += eachValue
        End If
        If Integer.TryParse(TxtScoreYellow3.Text, eachValue) Then
            totalValue += eachValue
        End If
        If Integer.TryParse(TxtScoreYellow4.Text, eachValue) Then
            totalValue += eachValue
        End If
        If Integer.TryParse(TxtScoreYellow5.Text, eachValue) Then
            totalValue += eachValue
        End If
        LblScoreYellow.Text = totalValue.ToString

        totalValue = 0
        If Integer.TryParse(TxtScoreBlue1.Text, eachValue) Then
            totalValue += eachValue
        End If
        If Integer.TryParse(TxtScoreBlue2.Text, eachValue) Then
            totalValue += eachValue
        End If
        If Integer.TryParse(TxtScoreBlue3.Text, eachValue) Then
            totalValue += eachValue
        End If
        If Integer.TryParse(TxtScoreBlue4.Text, eachValue) Then
            totalValue += eachValue
        End If
        If Integer.TryParse(TxtScoreBlue5.Text, eachValue) Then
            totalValue += eachValue
        End If
        LblScoreBlue.Text = totalValue.ToString
    End Sub

    Private Sub BtnClear_Click(sender As Object, e As EventArgs) Handles BtnClear.Click
        ClearMain()
    End Sub

    ''' <summary>
    ''' Resets the score table so that row 1 holds each team's current check points, rows 2 to 5 are
    ''' empty, and each total equals those points. This is the same result CalcTotal would give for
    ''' that table.
    ''' </summary>
    Private Sub ClearMain()
        TxtScoreRed1.Text = LblPointRed.Text
        TxtScoreRed2.Text = ""
        TxtScoreRed3.Text = ""
        TxtScoreRed4.Text = ""
        TxtScoreRed5.Text = ""
        LblScoreRed.Text = LblPointRed.Text

        TxtScoreGreen1.Text = LblPointGreen.Text
        TxtScoreGreen2.Text = ""
        TxtScoreGreen3.Text = ""
        TxtScoreGreen4.Text = ""
        TxtScoreGreen5.Text = ""
        LblScoreGreen.Text = LblPointGreen.Text

        TxtScoreYellow1.Text = LblPointYellow.Text
        TxtScoreYellow2.Text = ""
        TxtScoreYellow3.Text = ""
        TxtScoreYellow4.Text = ""
        TxtScoreYellow5.Text = ""
        LblScoreYellow.Text = LblPointYellow.Text

        TxtScoreBlue1.Text = LblPointBlue.Text
        TxtScoreBlue2.Text = ""
        TxtScoreBlue3.Text = ""
        TxtScoreBlue4.Text = ""
        TxtScoreBlue5.Text = ""
        LblScoreBlue.Text = LblPointBlue.Text
    End Sub

    ''' <summary>
    ''' Intercepts Left/Right before focus navigation, cycling the checked team radio button and
    ''' skipping hidden ones.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
        Dim ControlList As RadioButton() = {RdoRed, RdoGreen, RdoYellow, RdoBlue}

        ' 現在選択中のインデックス
        Dim selectedIndex As Integer = -1
        For i As Integer = 0 To ControlList.Length - 1
            If ControlList(i).Checked Then
                selectedIndex = i
                Exit For
            End If
        Next

        ' With no team checked there is nothing to cycle, so the keys get normal handling.
        If selectedIndex = -1 Then
            Return MyBase.ProcessCmdKey(msg, keyData)
        End If

        Dim actIndex As Integer = selectedIndex

        If keyData = Keys.Right Then ' 右キー
            Do
                ' In three-player mode RdoBlue is hidden. Right from Yellow (index 2) therefore
                ' lands on 3, finds it invisible, and wraps to Red (index 0).
                actIndex = (actIndex + 1) Mod ControlList.Length
            Loop While Not ControlList(actIndex).Visible
            ControlList(actIndex).Checked = True
            ' Returning True consumes the key, so arrow presses do not also move focus.
            Return True
        ElseIf keyData = Keys.Left Then ' 左キー
            Do
                ' Adding Length keeps the left operand non-negative, because VB's Mod keeps the
                ' sign of the dividend. Left from Red is (0 - 1 + 4) Mod 4 = 3, which is Blue, or
                ' Yellow at 2 when Blue is hidden.
                actIndex = (actIndex - 1 + ControlList.Length) Mod ControlList.Length
            Loop While Not ControlList(actIndex).Visible
            ControlList(actIndex).Checked = True
            Return True
        End If

        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    ''' <summary>
    ''' On Yes the picture is hidden until the next InitializePawn in three-player mode shows it
    ''' again.
    ''' </summary>
    Private Sub PicIruka2_Click(sender As Object, e As EventArgs) Handles PicIruka2.Click
        Dim result As DialogResult =
            MessageBox.Show("何について調べますか？", "",
                            MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = Windows.Forms.DialogResult.Yes Then
            PicIruka2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the board for m_currentPlayers and resets all game state. The order matters: point
    ''' labels are zeroed before ClearMain copies them into the score table, and the COLOR_NORIKAE
    ''' back colours are applied before the check-square pass reads them.
    ''' </summary>
    Private Sub InitializePawn()
        If m_currentPlayers = 4 Then
            Btn4Players.BackColor = COLOR_SELECTED
            Btn3Players.BackColor = COLOR_NON_SELECT
        Else
            Btn4Players.BackColor = COLOR_NON_SELECT
            Btn3Players.BackColor = COLOR_SELECTED
        End If

        '---------------------------------------------------------------
        ' 動的にコマの生成
        '---------------------------------------------------------------
        ' 既存のPictureBoxを外す
        For Each ctrl In Me.Controls.OfType(Of PictureBox).ToList()
            ' The named pictures are fixed board decorations and survive. Every other PictureBox
            ' is treated as a pawn from an earlier call, then removed and disposed along with its
            ' image.
            Select Case ctrl.Name
                Case "PicIruka", "PicIruka2", "PicSakura", _
                     "PicCastle", "PicJingu", "PicDome", "PicKoala"
                Case Else
                    Me.Controls.Remove(ctrl)
                    ctrl.Image.Dispose()
                    ctrl.Dispose()
            End Select
        Next

        If m_currentPlayers = 4 Then
            ' Widths fit the pawn slots: pawns start 40 px apart at offset 7 and are 34 px wide.
            ' The last pawn ends at 127+34=161 within 170 for four players, or at 87+34=121 within
            ' 130 for three.
            LblPlayersPawn.Size = New Size(170, 40)
        Else
            LblPlayersPawn.Size = New Size(130, 40)
        End If
        Dim baseLocation As Point = LblPlayersPawn.Location
        Dim locations() As Point
        If m_currentPlayers = 4 Then
            locations = {
                New Point(baseLocation.X + 7, baseLocation.Y + 3),
                New Point(baseLocation.X + 47, baseLocation.Y + 3),
                New Point(baseLocation.X + 87, baseLocation.Y + 3),
                New Point(baseLocation.X + 127, baseLocation.Y + 3)
            }
        Else
            locations = {
                New Point(baseLocation.X + 7, baseLocation.Y + 3),
                New Point(baseLocation.X + 47, baseLocation.Y + 3),
                New Point(baseLocation.X + 87, baseLocation.Y + 3)
            }
        End If
        ' Pawn colours are indexed by slot, so three players use only the first three; Gold is the
        ' colour counted as yellow elsewhere.
        Dim colors() As Color = {
            Color.Red, Color.Green, Color.Gold, Color.Blue
        }
        For i As Integer = 0 To locations.Length - 1
            Dim pic As New PictureBox()
            pic.Size = New Size(34, 34)
            pic.Location = locations(i)
            pic.Image = CreatePawnImage(colors(i), 34)
            pic.SizeMode = PictureBoxSizeMode.StretchImage
            pic.Cursor = Cursors.Hand
            ' All pawns share one set of drag handlers, which track the pawn being dragged in
            ' draggingControl.
            AddHandler pic.MouseDown, AddressOf Pawn_MouseDown
            AddHandler pic.MouseMove, AddressOf Pawn_MouseMove
            AddHandler pic.MouseUp, AddressOf Pawn_MouseUp
            Me.Controls.Add(pic)
            ' Pawns are brought to the front so that they are drawn over the board labels they are
            ' dropped on.
            pic.BringToFront()
        Next i

        '---------------------------------------------------------------
        ' 手番関連
        '---------------------------------------------------------------
        ' 手番の扱いは赤からスタート
        RdoRed.Checked = True

        ' Hiding RdoBlue is what makes the arrow-key cycling in ProcessCmdKey skip the blue team.
        If m_currentPlayers = 4 Then
            RdoBlue.Visible = True
            LblTeban.Size = New Size(223, 30)
            LblPointBlue.Visible = True
        Else
            RdoBlue.Visible = False
            LblTeban.Size = New Size(167, 30)
            LblPointBlue.Visible = False
        End If

        '---------------------------------------------------------------
        ' 各チームのポイントをリセット
        '---------------------------------------------------------------
        LblPointRed.Text = "0"
        LblPointGreen.Text = "0"
        LblPointYellow.Text = "0"
        LblPointBlue.Text = "0"

        '---------------------------------------------------------------
        ' サイコロの表示クリア
        '---------------------------------------------------------------
        LblDice1.Text = ""
        LblDice2.Text = ""
        LblDice3.Text = ""
        LblDice4.Text = ""

        '---------------------------------------------------------------
        ' 乗客パネルの表示状態必要な駅のチェックに応じて変更
        '---------------------------------------------------------------
        If m_currentPlayers = 4 Then
            ' GetAllControls reaches into nested containers, so prefix-named labels are found at
            ' any depth.
            For Each ctrl In GetAllControls(Me)
                If ctrl.Name.StartsWith("LblEkiMK") _
                OrElse ctrl.Name.StartsWith("LblSenroMK") _
                OrElse ctrl.Name.StartsWith("LblEkiKD") _
                OrElse ctrl.Name.StartsWith("LblSenroKD") Then
                    ctrl.Visible = True
                End If

            Next
            LblMeikosen1.Visible = True
            LblMeikosen2.Visible = True
            LblKamiiidasen1.Visible = True
            LblKamiiidasen2.Visible = True
            ' These two labels get COLOR_NORIKAE only in four-player mode, so only then do they
            ' receive a second check square below.
            LblEkiKanayama.BackColor = COLOR_NORIKAE
            LblEkiHeiandori.BackColor = COLOR_NORIKAE
            PicIruka.Visible = True
            PicIruka2.Visible = False
        Else
            For Each ctrl In GetAllControls(Me)
                If ctrl.Name.StartsWith("LblEkiMK") _
                OrElse ctrl.Name.StartsWith("LblSenroMK") _
                OrElse ctrl.Name.StartsWith("LblEkiKD") _
                OrElse ctrl.Name.StartsWith("LblSenroKD") Then
                    ctrl.Visible = False
                End If
            Next
            LblMeikosen1.Visible = False
            LblMeikosen2.Visible = False
            LblKamiiidasen1.Visible = False
            LblKamiiidasen2.Visible = False
            LblEkiKanayama.BackColor = Color.White
            LblEkiHeiandori.BackColor = Color.White
            PicIruka.Visible = False
            PicIruka2.Visible = True
        End If

        '---------------------------------------------------------------
        ' 全てのチェック済を削除
        '---------------------------------------------------------------
        For Each ctrl In GetAllControls(Me).ToList()
            If ctrl.Name.StartsWith("LblChk") Then
                ctrl.Parent.Controls.Remove(ctrl)
                ctrl.Dispose()
            End If
        Next

        '---------------------------------------------------------------
        ' 全ての駅のチェック済を動的に生成
        '---------------------------------------------------------------
        Dim idxCtrl As Integer = 0
        ' GetAllControls returns a separate list, so adding new labels to Me.Controls inside this
        ' loop does not disturb the iteration.
        For Each ctrl In GetAllControls(Me)
            If ctrl.Name.StartsWith("LblEki") = False Then Continue For
            ' ３人プレイの時は目黒と高田馬場は対象にしない
            If m_currentPlayers = 3 _
            AndAlso (ctrl.Name.StartsWith("LblEkiMK") OrElse _
                     ctrl.Name.StartsWith("LblEkiKD")) Then
                Continue For
            End If
            Dim pt As Point = ctrl.Location
            ' Each check square sits 60 px right of and 19 px above its LblEki label's Location.
            Dim ptChk As Point = New Point(pt.X + 60, pt.Y - 19)
            Dim lblChk As New Label
            ' The counter restarts at 0 on every initialization, giving unique names such as
            ' LblChk0 and LblChk1. The LblChk prefix is how removal and counting find these
            ' labels.
            lblChk.Name = $"LblChk{idxCtrl.ToString()}"
            idxCtrl += 1
            lblChk.Location = ptChk
            lblChk.Size = New Size(20, 20)
            lblChk.BackColor = Color.White
            lblChk.BorderStyle = BorderStyle.FixedSingle
            lblChk.AutoSize = False
            AddHandler lblChk.Click, AddressOf LblChk_Click
            Me.Controls.Add(lblChk)
            lblChk.BringToFront()

            If ctrl.BackColor = COLOR_NORIKAE Then
                ' The second square sits at the label's own left edge, so a COLOR_NORIKAE label
                ' carries two squares that can be claimed separately.
                ptChk = New Point(pt.X, pt.Y - 19)
                Dim lblChk2 As New Label
                lblChk2.Name = $"LblChk{idxCtrl.ToString()}"
                idxCtrl += 1
                lblChk2.Location = ptChk
                lblChk2.Size = New Size(20, 20)
                lblChk2.BackColor = Color.White
                lblChk2.BorderStyle = BorderStyle.FixedSingle
                lblChk2.AutoSize = False
                AddHandler lblChk2.Click, AddressOf LblChk_Click
                Me.Controls.Add(lblChk2)
                lblChk2.BringToFront()
            End If
        Next

        '---------------------------------------------------------------
        ' スコアボード
        '---------------------------------------------------------------
        If m_currentPlayers = 3 Then
            LblBlue.Visible = False
            TxtScoreBlue1.Visible = False
            TxtScoreBlue2.Visible = False
            TxtScoreBlue3.Visible = False
            TxtScoreBlue4.Visible = False
            TxtScoreBlue5.Visible = False
            LblScoreBlue.Visible = False
            ' The buttons move left when the blue column is hidden, to close the gap.
            BtnTotal.Left = 82
            BtnClear.Left = 133
        Else
            LblBlue.Visible = True
            TxtScoreBlue1.Visible = True
            TxtScoreBlue2.Visible = True
            TxtScoreBlue3.Visible = True
            TxtScoreBlue4.Visible = True
            TxtScoreBlue5.Visible = True
            LblScoreBlue.Visible = True
            BtnTotal.Left = 121
            BtnClear.Left = 172
        End If
        ' Runs last so that row 1 of the score table picks up the freshly zeroed points.
        ClearMain()
    End Sub

    ''' <summary>
    ''' Colours the clicked square with the checked team's colour. Clicking a square that already
    ''' holds that colour clears it to white, and a square held by another team is taken over. All
    ''' points are then recounted from scratch.
    ''' </summary>
    Private Sub LblChk_Click(sender As Object, e As EventArgs)
        ' If no team is checked the colour stays white, so clicking only makes a square white.
        Dim selectColor As Color = Color.White
        If RdoRed.Checked = True Then
            selectColor = Color.Red
        ElseIf RdoGreen.Checked = True Then
            selectColor = Color.Green
        ElseIf RdoYellow.Checked = True Then
            selectColor = Color.Gold
        ElseIf RdoBlue.Checked = True Then
            selectColor = Color.Blue
        End If

        Dim lblChk As Label = DirectCast(sender, Label)
        If lblChk.BackColor = selectColor Then
            lblChk.BackColor = Color.White
        Else
            lblChk.BackColor = selectColor
        End If

        Dim cntRed As Integer = 0
        Dim cntGreen As Integer = 0
        Dim cntYellow As Integer = 0
        Dim cntBlue As Integer = 0
        ' Counting every LblChk square, instead of adjusting by one, keeps the points correct
        ' after takeovers. For example, red taking a green square moves one point from green to
        ' red.
        For Each ctrl In GetAllControls(Me)
            If ctrl.Name.StartsWith("LblChk") Then
                Select Case ctrl.BackColor
                    Case Color.Red
                        cntRed += 1
                    Case Color.Green
                        cntGreen += 1
                    Case Color.Gold
                        cntYellow += 1
                    Case Color.Blue
                        cntBlue += 1
                End Select
            End If
        Next
        LblPointRed.Text = cntRed.ToString()
        LblPointGreen.Text = cntGreen.ToString()
        LblPointYellow.Text = cntYellow.ToString()
        LblPointBlue.Text = cntBlue.ToString()

        ' Only row 1 is overwritten, so manual entries in rows 2 to 5 survive, and the
        ' recalculated totals include them.
        TxtScoreRed1.Text = LblPointRed.Text
        TxtScoreGreen1.Text = LblPointGreen.Text
        TxtScoreYellow1.Text = LblPointYellow.Text
        TxtScoreBlue1.Text = LblPointBlue.Text
        CalcTotal()
    End Sub

    ''' <summary>
    ''' Collects the parent's controls depth-first, each followed by its own descendants, into a new
    ''' list. The parent itself is not included.
    ''' </summary>
    Private Function GetAllControls(parent As Control) As List(Of Control)
        Dim controls As New List(Of Control)
        For Each ctrl As Control In parent.Controls
            controls.Add(ctrl)
            controls.AddRange(GetAllControls(ctrl))
        Next
        Return controls
    End Function

    '================================================================
    '  マスのイメージ生成
    '================================================================
    Private Function CreatePawnImage(color As Color, size As Integer) As Image
        ' The new bitmap's pixels start transparent, so only the drawn frame is visible.
        Dim bmp As New Bitmap(size, size)
        Using g As Graphics = Graphics.FromImage(bmp)
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            ' The 18 px pen is centred on the edge path, so about half of it falls outside the
            ' bitmap. That leaves a thick frame roughly 9 px wide and a transparent centre.
            Using p As New Pen(color, 18) ' 太さ18pxの四角形
                g.DrawRectangle(p, 0, 0, size - 1, size - 1)
            End Using
        End Using
        Return bmp
    End Function


    '================================================================
    '  マスのドラック、ドロップ処理
    '================================================================
    Private Sub Pawn_MouseDown(sender As Object, e As MouseEventArgs)
        If e.Button = MouseButtons.Left Then
            draggingControl = DirectCast(sender, PictureBox)
            ' The cursor offset inside the pawn is recorded so that the pawn keeps the same spot
            ' under the cursor while moving.
            dragPoint = New Point(e.X, e.Y)
            draggingControl.BringToFront()
        End If
    End Sub

    Private Sub Pawn_MouseMove(sender As Object, e As MouseEventArgs)
        If draggingControl IsNot Nothing Then
            ' The mouse coordinates are relative to the pawn, which moves with the cursor.
            ' Shifting by the change from the grab point keeps the cursor at that point.
            draggingControl.Left += e.X - dragPoint.X
            draggingControl.Top += e.Y - dragPoint.Y
        End If
    End Sub

    Private Sub Pawn_MouseUp(sender As Object, e As MouseEventArgs)
        ' Clearing the reference ends the drag; MouseMove ignores movement while it is Nothing.
        draggingControl = Nothing
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are disposed only when disposing is True. The base disposal in Finally
            ' still runs if that call throws.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
