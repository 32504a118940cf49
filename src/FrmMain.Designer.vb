<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    Private m_currentPlayers As Integer

    Private dragPoint As Point
    Private draggingControl As PictureBox

    'コンポーネント デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'このプロシージャは Windows フォーム デザイナーを使用して変更します。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.Btn4Players = New System.Windows.Forms.Button()
        Me.Btn3Players = New System.Windows.Forms.Button()
        Me.LblEkiTM01 = New System.Windows.Forms.Label()
        Me.LblPlayersPawn = New System.Windows.Forms.Label()
        Me.LblEkiMJ08 = New System.Windows.Forms.Label()
        Me.LblEkiHY08 = New System.Windows.Forms.Label()
        Me.LblEkiSD01 = New System.Windows.Forms.Label()
        Me.LblEkiHY07 = New System.Windows.Forms.Label()
        Me.LblEkiHY06 = New System.Windows.Forms.Label()
        Me.LblEkiHY05 = New System.Windows.Forms.Label()
        Me.LblEkiHY04 = New System.Windows.Forms.Label()
        Me.LblEkiHY03 = New System.Windows.Forms.Label()
        Me.LblEkiHY02 = New System.Windows.Forms.Label()
        Me.LblEkiHY01 = New System.Windows.Forms.Label()
        Me.LblEkiMK07 = New System.Windows.Forms.Label()
        Me.LblEkiMK05 = New System.Windows.Forms.Label()
        Me.LblEkiTM02 = New System.Windows.Forms.Label()
        Me.LblEkiTM03 = New System.Windows.Forms.Label()
        Me.LblEkiHY12 = New System.Windows.Forms.Label()
        Me.LblEkiHY11 = New System.Windows.Forms.Label()
        Me.LblEkiMJ07 = New System.Windows.Forms.Label()
        Me.LblEkiHY15 = New System.Windows.Forms.Label()
        Me.LblEkiHY14 = New System.Windows.Forms.Label()
        Me.LblEkiHY13 = New System.Windows.Forms.Label()
        Me.LblEkiHY18 = New System.Windows.Forms.Label()
        Me.LblEkiHY17 = New System.Windows.Forms.Label()
        Me.LblEkiHY16 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.LblTeban = New System.Windows.Forms.Label()
        Me.RdoRed = New System.Windows.Forms.RadioButton()
        Me.RdoGreen = New System.Windows.Forms.RadioButton()
        Me.RdoYellow = New System.Windows.Forms.RadioButton()
        Me.RdoBlue = New System.Windows.Forms.RadioButton()
        Me.BtnRoll1 = New System.Windows.Forms.Button()
        Me.BtnRoll2 = New System.Windows.Forms.Button()
        Me.BtnRoll3 = New System.Windows.Forms.Button()
        Me.BtnRoll4 = New System.Windows.Forms.Button()
        Me.LblDice1 = New System.Windows.Forms.Label()
        Me.LblDice2 = New System.Windows.Forms.Label()
        Me.LblEkiTM04 = New System.Windows.Forms.Label()
        Me.LblEkiTM05 = New System.Windows.Forms.Label()
        Me.LblEkiTM06 = New System.Windows.Forms.Label()
        Me.LblEkiSD03 = New System.Windows.Forms.Label()
        Me.LblEkiMK06 = New System.Windows.Forms.Label()
        Me.LblEkiMK04 = New System.Windows.Forms.Label()
        Me.LblEkiMK03 = New System.Windows.Forms.Label()
        Me.LblEkiMK02 = New System.Windows.Forms.Label()
        Me.LblEkiKanayama = New System.Windows.Forms.Label()
        Me.LblEkiMJ02 = New System.Windows.Forms.Label()
        Me.LblEkiMJ03 = New System.Windows.Forms.Label()
        Me.LblEkiTM08 = New System.Windows.Forms.Label()
        Me.LblEkiHY09 = New System.Windows.Forms.Label()
        Me.LblEkiMJ04 = New System.Windows.Forms.Label()
        Me.LblEkiHY10 = New System.Windows.Forms.Label()
        Me.LblEkiMJ06 = New System.Windows.Forms.Label()
        Me.LblEkiKD01 = New System.Windows.Forms.Label()
        Me.LblEkiMJ14 = New System.Windows.Forms.Label()
        Me.LblEkiMJ13 = New System.Windows.Forms.Label()
        Me.LblEkiMJ12 = New System.Windows.Forms.Label()
        Me.LblEkiHeiandori = New System.Windows.Forms.Label()
        Me.LblEkiMJ10 = New System.Windows.Forms.Label()
        Me.LblEkiMJ09 = New System.Windows.Forms.Label()
        Me.LblEkiHY22 = New System.Windows.Forms.Label()
        Me.LblEkiHY21 = New System.Windows.Forms.Label()
        Me.LblEkiHY20 = New System.Windows.Forms.Label()
        Me.LblEkiHY19 = New System.Windows.Forms.Label()
        Me.LblEkiMJ15 = New System.Windows.Forms.Label()
        Me.LblEkiMJ16 = New System.Windows.Forms.Label()
        Me.LblEkiSD06 = New System.Windows.Forms.Label()
        Me.LblEkiSD09 = New System.Windows.Forms.Label()
        Me.LblEkiTM12 = New System.Windows.Forms.Label()
        Me.LblEkiSD11 = New System.Windows.Forms.Label()
        Me.LblEkiSD12 = New System.Windows.Forms.Label()
        Me.LblEkiSD13 = New System.Windows.Forms.Label()
        Me.LblEkiMJ23 = New System.Windows.Forms.Label()
        Me.LblEkiSD15 = New System.Windows.Forms.Label()
        Me.LblEkiMJ28 = New System.Windows.Forms.Label()
        Me.LblEkiMJ27 = New System.Windows.Forms.Label()
        Me.LblEkiMJ26 = New System.Windows.Forms.Label()
        Me.LblEkiMJ25 = New System.Windows.Forms.Label()
        Me.LblEkiMJ24 = New System.Windows.Forms.Label()
        Me.LblEkiSD17 = New System.Windows.Forms.Label()
        Me.LblEkiSD18 = New System.Windows.Forms.Label()
        Me.LblEkiSD16 = New System.Windows.Forms.Label()
        Me.LblEkiSD21 = New System.Windows.Forms.Label()
        Me.LblEkiSD20 = New System.Windows.Forms.Label()
        Me.LblEkiSD19 = New System.Windows.Forms.Label()
        Me.LblEkiTM18 = New System.Windows.Forms.Label()
        Me.LblEkiTM19 = New System.Windows.Forms.Label()
        Me.LblEkiTM20 = New System.Windows.Forms.Label()
        Me.LblEkiTM16 = New System.Windows.Forms.Label()
        Me.LblEkiTM14 = New System.Windows.Forms.Label()
        Me.LblEkiMJ20 = New System.Windows.Forms.Label()
        Me.LblEkiTM13 = New System.Windows.Forms.Label()
        Me.LblEkiTM17 = New System.Windows.Forms.Label()
        Me.LblEkiMJ21 = New System.Windows.Forms.Label()
        Me.LblEkiMJ22 = New System.Windows.Forms.Label()
        Me.LblEkiMJ18 = New System.Windows.Forms.Label()
        Me.LblEkiMJ19 = New System.Windows.Forms.Label()
        Me.LblEkiTM10 = New System.Windows.Forms.Label()
        Me.LblEkiTM11 = New System.Windows.Forms.Label()
        Me.LblEkiSD07 = New System.Windows.Forms.Label()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.Label199 = New System.Windows.Forms.Label()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.Label205 = New System.Windows.Forms.Label()
        Me.Label206 = New System.Windows.Forms.Label()
        Me.Label207 = New System.Windows.Forms.Label()
        Me.Label208 = New System.Windows.Forms.Label()
        Me.Label209 = New System.Windows.Forms.Label()
        Me.Label210 = New System.Windows.Forms.Label()
        Me.Label211 = New System.Windows.Forms.Label()
        Me.Label212 = New System.Windows.Forms.Label()
        Me.Label213 = New System.Windows.Forms.Label()
        Me.Label214 = New System.Windows.Forms.Label()
        Me.Label215 = New System.Windows.Forms.Label()
        Me.Label216 = New System.Windows.Forms.Label()
        Me.Label217 = New System.Windows.Forms.Label()
        Me.Label218 = New System.Windows.Forms.Label()
        Me.Label219 = New System.Windows.Forms.Label()
        Me.Label220 = New System.Windows.Forms.Label()
        Me.Label221 = New System.Windows.Forms.Label()
        Me.Label222 = New System.Windows.Forms.Label()
        Me.Label223 = New System.Windows.Forms.Label()
        Me.Label224 = New System.Windows.Forms.Label()
        Me.Label225 = New System.Windows.Forms.Label()
        Me.Label226 = New System.Windows.Forms.Label()
        Me.Label227 = New System.Windows.Forms.Label()
        Me.Label228 = New System.Windows.Forms.Label()
        Me.Label229 = New System.Windows.Forms.Label()
        Me.Label230 = New System.Windows.Forms.Label()
        Me.Label231 = New System.Windows.Forms.Label()
        Me.Label232 = New System.Windows.Forms.Label()
        Me.Label233 = New System.Windows.Forms.Label()
        Me.Label234 = New System.Windows.Forms.Label()
        Me.Label235 = New System.Windows.Forms.Label()
        Me.Label236 = New System.Windows.Forms.Label()
        Me.Label237 = New System.Windows.Forms.Label()
        Me.Label238 = New System.Windows.Forms.Label()
        Me.Label239 = New System.Windows.Forms.Label()
        Me.Label240 = New System.Windows.Forms.Label()
        Me.Label241 = New System.Windows.Forms.Label()
        Me.Label242 = New System.Windows.Forms.Label()
        Me.Label243 = New System.Windows.Forms.Label()
        Me.Label244 = New System.Windows.Forms.Label()
        Me.Label245 = New System.Windows.Forms.Label()
        Me.Label246 = New System.Windows.Forms.Label()
        Me.Label247 = New System.Windows.Forms.Label()
        Me.Label248 = New System.Windows.Forms.Label()
        Me.Label249 = New System.Windows.Forms.Label()
        Me.Label250 = New System.Windows.Forms.Label()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.LblSenroKD01 = New System.Windows.Forms.Label()
        Me.Label252 = New System.Windows.Forms.Label()
        Me.Label253 = New System.Windows.Forms.Label()
        Me.Label254 = New System.Windows.Forms.Label()
        Me.Label255 = New System.Windows.Forms.Label()
        Me.Label256 = New System.Windows.Forms.Label()
        Me.Label257 = New System.Windows.Forms.Label()
        Me.Label258 = New System.Windows.Forms.Label()
        Me.Label259 = New System.Windows.Forms.Label()
        Me.Label260 = New System.Windows.Forms.Label()
        Me.Label261 = New System.Windows.Forms.Label()
        Me.Label262 = New System.Windows.Forms.Label()
        Me.Label263 = New System.Windows.Forms.Label()
        Me.Label266 = New System.Windows.Forms.Label()
        Me.Label267 = New System.Windows.Forms.Label()
        Me.Label268 = New System.Windows.Forms.Label()
        Me.Label270 = New System.Windows.Forms.Label()
        Me.Label271 = New System.Windows.Forms.Label()
        Me.Label272 = New System.Windows.Forms.Label()
        Me.Label273 = New System.Windows.Forms.Label()
        Me.Label275 = New System.Windows.Forms.Label()
        Me.Label276 = New System.Windows.Forms.Label()
        Me.Label277 = New System.Windows.Forms.Label()
        Me.Label278 = New System.Windows.Forms.Label()
        Me.Label279 = New System.Windows.Forms.Label()
        Me.LblSenroMK02 = New System.Windows.Forms.Label()
        Me.LblSenroMK03 = New System.Windows.Forms.Label()
        Me.LblSenroMK07 = New System.Windows.Forms.Label()
        Me.LblSenroMK06 = New System.Windows.Forms.Label()
        Me.LblSenroMK05 = New System.Windows.Forms.Label()
        Me.LblSenroMK04 = New System.Windows.Forms.Label()
        Me.Label286 = New System.Windows.Forms.Label()
        Me.Label287 = New System.Windows.Forms.Label()
        Me.Label288 = New System.Windows.Forms.Label()
        Me.Label289 = New System.Windows.Forms.Label()
        Me.Label290 = New System.Windows.Forms.Label()
        Me.Label291 = New System.Windows.Forms.Label()
        Me.LblKamiiidasen2 = New System.Windows.Forms.Label()
        Me.LblKamiiidasen1 = New System.Windows.Forms.Label()
        Me.LblMeikosen2 = New System.Windows.Forms.Label()
        Me.LblMeikosen1 = New System.Windows.Forms.Label()
        Me.Label296 = New System.Windows.Forms.Label()
        Me.Label297 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.LblDice3 = New System.Windows.Forms.Label()
        Me.LblDice4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblPointRed = New System.Windows.Forms.Label()
        Me.LblPointGreen = New System.Windows.Forms.Label()
        Me.LblPointYellow = New System.Windows.Forms.Label()
        Me.LblPointBlue = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TxtScoreBlue2 = New System.Windows.Forms.TextBox()
        Me.TxtScoreYellow2 = New System.Windows.Forms.TextBox()
        Me.TxtScoreGreen2 = New System.Windows.Forms.TextBox()
        Me.TxtScoreRed2 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TxtScoreBlue3 = New System.Windows.Forms.TextBox()
        Me.TxtScoreYellow3 = New System.Windows.Forms.TextBox()
        Me.TxtScoreGreen3 = New System.Windows.Forms.TextBox()
        Me.TxtScoreRed3 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TxtScoreBlue4 = New System.Windows.Forms.TextBox()
        Me.TxtScoreYellow4 = New System.Windows.Forms.TextBox()
        Me.TxtScoreGreen4 = New System.Windows.Forms.TextBox()
        Me.TxtScoreRed4 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TxtScoreBlue5 = New System.Windows.Forms.TextBox()
        Me.TxtScoreYellow5 = New System.Windows.Forms.TextBox()
        Me.TxtScoreGreen5 = New System.Windows.Forms.TextBox()
        Me.TxtScoreRed5 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.LblScoreRed = New System.Windows.Forms.Label()
        Me.LblScoreGreen = New System.Windows.Forms.Label()
        Me.LblScoreBlue = New System.Windows.Forms.Label()
        Me.LblScoreYellow = New System.Windows.Forms.Label()
        Me.LblBlue = New System.Windows.Forms.Label()
        Me.LblYellow = New System.Windows.Forms.Label()
        Me.LblGreen = New System.Windows.Forms.Label()
        Me.LblRed = New System.Windows.Forms.Label()
        Me.PanelScore = New System.Windows.Forms.Panel()
        Me.BtnClear = New System.Windows.Forms.Button()
        Me.BtnTotal = New System.Windows.Forms.Button()
        Me.TxtScoreRed1 = New System.Windows.Forms.TextBox()
        Me.TxtScoreGreen1 = New System.Windows.Forms.TextBox()
        Me.TxtScoreYellow1 = New System.Windows.Forms.TextBox()
        Me.TxtScoreBlue1 = New System.Windows.Forms.TextBox()
        Me.BtnScore = New System.Windows.Forms.Button()
        Me.PicIruka = New System.Windows.Forms.PictureBox()
        Me.PicSakura = New System.Windows.Forms.PictureBox()
        Me.PicCastle = New System.Windows.Forms.PictureBox()
        Me.PicJingu = New System.Windows.Forms.PictureBox()
        Me.PicDome = New System.Windows.Forms.PictureBox()
        Me.PicKoala = New System.Windows.Forms.PictureBox()
        Me.PicIruka2 = New System.Windows.Forms.PictureBox()
        Me.ChkVariant1 = New System.Windows.Forms.CheckBox()
        Me.ChkVariant2 = New System.Windows.Forms.CheckBox()
        Me.PanelScore.SuspendLayout()
        CType(Me.PicIruka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSakura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCastle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicJingu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicKoala, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicIruka2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Btn4Players
        '
        Me.Btn4Players.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn4Players.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.Btn4Players.Location = New System.Drawing.Point(12, 12)
        Me.Btn4Players.Name = "Btn4Players"
        Me.Btn4Players.Size = New System.Drawing.Size(80, 40)
        Me.Btn4Players.TabIndex = 2
        Me.Btn4Players.Text = "４人プレイ"
        Me.Btn4Players.UseVisualStyleBackColor = False
        '
        'Btn3Players
        '
        Me.Btn3Players.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn3Players.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.Btn3Players.Location = New System.Drawing.Point(93, 12)
        Me.Btn3Players.Name = "Btn3Players"
        Me.Btn3Players.Size = New System.Drawing.Size(80, 40)
        Me.Btn3Players.TabIndex = 3
        Me.Btn3Players.Text = "３人プレイ"
        Me.Btn3Players.UseVisualStyleBackColor = False
        '
        'LblEkiTM01
        '
        Me.LblEkiTM01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblEkiTM01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiTM01.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiTM01.Location = New System.Drawing.Point(12, 102)
        Me.LblEkiTM01.Name = "LblEkiTM01"
        Me.LblEkiTM01.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiTM01.TabIndex = 6
        Me.LblEkiTM01.Text = "上小田井"
        Me.LblEkiTM01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblPlayersPawn
        '
        Me.LblPlayersPawn.BackColor = System.Drawing.Color.White
        Me.LblPlayersPawn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblPlayersPawn.Location = New System.Drawing.Point(174, 12)
        Me.LblPlayersPawn.Name = "LblPlayersPawn"
        Me.LblPlayersPawn.Size = New System.Drawing.Size(170, 40)
        Me.LblPlayersPawn.TabIndex = 7
        Me.LblPlayersPawn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiMJ08
        '
        Me.LblEkiMJ08.BackColor = System.Drawing.Color.White
        Me.LblEkiMJ08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiMJ08.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiMJ08.Location = New System.Drawing.Point(309, 162)
        Me.LblEkiMJ08.Name = "LblEkiMJ08"
        Me.LblEkiMJ08.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiMJ08.TabIndex = 8
        Me.LblEkiMJ08.Text = "名城公園"
        Me.LblEkiMJ08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiHY08
        '
        Me.LblEkiHY08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblEkiHY08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiHY08.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiHY08.Location = New System.Drawing.Point(111, 342)
        Me.LblEkiHY08.Name = "LblEkiHY08"
        Me.LblEkiHY08.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiHY08.TabIndex = 9
        Me.LblEkiHY08.Text = "名古屋"
        Me.LblEkiHY08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiSD01
        '
        Me.LblEkiSD01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblEkiSD01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiSD01.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiSD01.Location = New System.Drawing.Point(111, 402)
        Me.LblEkiSD01.Name = "LblEkiSD01"
        Me.LblEkiSD01.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiSD01.TabIndex = 10
        Me.LblEkiSD01.Text = "太閤通"
        Me.LblEkiSD01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiHY07
        '
        Me.LblEkiHY07.BackColor = System.Drawing.Color.White
        Me.LblEkiHY07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiHY07.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiHY07.Location = New System.Drawing.Point(12, 342)
        Me.LblEkiHY07.Name = "LblEkiHY07"
        Me.LblEkiHY07.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiHY07.TabIndex = 11
        Me.LblEkiHY07.Text = "亀島"
        Me.LblEkiHY07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiHY06
        '
        Me.LblEkiHY06.BackColor = System.Drawing.Color.White
        Me.LblEkiHY06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiHY06.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiHY06.Location = New System.Drawing.Point(12, 402)
        Me.LblEkiHY06.Name = "LblEkiHY06"
        Me.LblEkiHY06.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiHY06.TabIndex = 12
        Me.LblEkiHY06.Text = "本陣"
        Me.LblEkiHY06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiHY05
        '
        Me.LblEkiHY05.BackColor = System.Drawing.Color.White
        Me.LblEkiHY05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiHY05.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiHY05.Location = New System.Drawing.Point(12, 462)
        Me.LblEkiHY05.Name = "LblEkiHY05"
        Me.LblEkiHY05.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiHY05.TabIndex = 13
        Me.LblEkiHY05.Text = "中村日赤"
        Me.LblEkiHY05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiHY04
        '
        Me.LblEkiHY04.BackColor = System.Drawing.Color.White
        Me.LblEkiHY04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiHY04.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiHY04.Location = New System.Drawing.Point(12, 522)
        Me.LblEkiHY04.Name = "LblEkiHY04"
        Me.LblEkiHY04.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiHY04.TabIndex = 14
        Me.LblEkiHY04.Text = "中村公園"
        Me.LblEkiHY04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiHY03
        '
        Me.LblEkiHY03.BackColor = System.Drawing.Color.White
        Me.LblEkiHY03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiHY03.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiHY03.Location = New System.Drawing.Point(12, 582)
        Me.LblEkiHY03.Name = "LblEkiHY03"
        Me.LblEkiHY03.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiHY03.TabIndex = 15
        Me.LblEkiHY03.Text = "岩塚"
        Me.LblEkiHY03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiHY02
        '
        Me.LblEkiHY02.BackColor = System.Drawing.Color.White
        Me.LblEkiHY02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiHY02.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiHY02.Location = New System.Drawing.Point(12, 642)
        Me.LblEkiHY02.Name = "LblEkiHY02"
        Me.LblEkiHY02.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiHY02.TabIndex = 16
        Me.LblEkiHY02.Text = "八田"
        Me.LblEkiHY02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiHY01
        '
        Me.LblEkiHY01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblEkiHY01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiHY01.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiHY01.Location = New System.Drawing.Point(12, 702)
        Me.LblEkiHY01.Name = "LblEkiHY01"
        Me.LblEkiHY01.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiHY01.TabIndex = 17
        Me.LblEkiHY01.Text = "高畑"
        Me.LblEkiHY01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiMK07
        '
        Me.LblEkiMK07.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblEkiMK07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiMK07.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiMK07.Location = New System.Drawing.Point(111, 822)
        Me.LblEkiMK07.Name = "LblEkiMK07"
        Me.LblEkiMK07.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiMK07.TabIndex = 18
        Me.LblEkiMK07.Text = "名古屋港"
        Me.LblEkiMK07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiMK05
        '
        Me.LblEkiMK05.BackColor = System.Drawing.Color.White
        Me.LblEkiMK05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiMK05.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiMK05.Location = New System.Drawing.Point(111, 702)
        Me.LblEkiMK05.Name = "LblEkiMK05"
        Me.LblEkiMK05.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiMK05.TabIndex = 19
        Me.LblEkiMK05.Text = "港区役所"
        Me.LblEkiMK05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiTM02
        '
        Me.LblEkiTM02.BackColor = System.Drawing.Color.White
        Me.LblEkiTM02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiTM02.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiTM02.Location = New System.Drawing.Point(111, 102)
        Me.LblEkiTM02.Name = "LblEkiTM02"
        Me.LblEkiTM02.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiTM02.TabIndex = 21
        Me.LblEkiTM02.Text = "庄内緑地" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "公園"
        Me.LblEkiTM02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiTM03
        '
        Me.LblEkiTM03.BackColor = System.Drawing.Color.White
        Me.LblEkiTM03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiTM03.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiTM03.Location = New System.Drawing.Point(210, 102)
        Me.LblEkiTM03.Name = "LblEkiTM03"
        Me.LblEkiTM03.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiTM03.TabIndex = 22
        Me.LblEkiTM03.Text = "庄内通"
        Me.LblEkiTM03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiHY12
        '
        Me.LblEkiHY12.BackColor = System.Drawing.Color.White
        Me.LblEkiHY12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiHY12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiHY12.Location = New System.Drawing.Point(507, 342)
        Me.LblEkiHY12.Name = "LblEkiHY12"
        Me.LblEkiHY12.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiHY12.TabIndex = 25
        Me.LblEkiHY12.Text = "千種"
        Me.LblEkiHY12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiHY11
        '
        Me.LblEkiHY11.BackColor = System.Drawing.Color.White
        Me.LblEkiHY11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiHY11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiHY11.Location = New System.Drawing.Point(408, 342)
        Me.LblEkiHY11.Name = "LblEkiHY11"
        Me.LblEkiHY11.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiHY11.TabIndex = 24
        Me.LblEkiHY11.Text = "新栄町"
        Me.LblEkiHY11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiMJ07
        '
        Me.LblEkiMJ07.BackColor = System.Drawing.Color.White
        Me.LblEkiMJ07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiMJ07.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiMJ07.Location = New System.Drawing.Point(309, 222)
        Me.LblEkiMJ07.Name = "LblEkiMJ07"
        Me.LblEkiMJ07.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiMJ07.TabIndex = 23
        Me.LblEkiMJ07.Text = "名古屋城"
        Me.LblEkiMJ07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiHY15
        '
        Me.LblEkiHY15.BackColor = System.Drawing.Color.White
        Me.LblEkiHY15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiHY15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiHY15.Location = New System.Drawing.Point(804, 342)
        Me.LblEkiHY15.Name = "LblEkiHY15"
        Me.LblEkiHY15.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiHY15.TabIndex = 28
        Me.LblEkiHY15.Text = "覚王山"
        Me.LblEkiHY15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiHY14
        '
        Me.LblEkiHY14.BackColor = System.Drawing.Color.White
        Me.LblEkiHY14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiHY14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiHY14.Location = New System.Drawing.Point(705, 342)
        Me.LblEkiHY14.Name = "LblEkiHY14"
        Me.LblEkiHY14.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiHY14.TabIndex = 27
        Me.LblEkiHY14.Text = "池下"
        Me.LblEkiHY14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiHY13
        '
        Me.LblEkiHY13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblEkiHY13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiHY13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiHY13.Location = New System.Drawing.Point(606, 342)
        Me.LblEkiHY13.Name = "LblEkiHY13"
        Me.LblEkiHY13.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiHY13.TabIndex = 26
        Me.LblEkiHY13.Text = "今池"
        Me.LblEkiHY13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiHY18
        '
        Me.LblEkiHY18.BackColor = System.Drawing.Color.White
        Me.LblEkiHY18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiHY18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiHY18.Location = New System.Drawing.Point(1101, 342)
        Me.LblEkiHY18.Name = "LblEkiHY18"
        Me.LblEkiHY18.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiHY18.TabIndex = 31
        Me.LblEkiHY18.Text = "星ヶ丘"
        Me.LblEkiHY18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiHY17
        '
        Me.LblEkiHY17.BackColor = System.Drawing.Color.White
        Me.LblEkiHY17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiHY17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiHY17.Location = New System.Drawing.Point(1002, 342)
        Me.LblEkiHY17.Name = "LblEkiHY17"
        Me.LblEkiHY17.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiHY17.TabIndex = 30
        Me.LblEkiHY17.Text = "東山公園"
        Me.LblEkiHY17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiHY16
        '
        Me.LblEkiHY16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblEkiHY16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiHY16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiHY16.Location = New System.Drawing.Point(903, 342)
        Me.LblEkiHY16.Name = "LblEkiHY16"
        Me.LblEkiHY16.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiHY16.TabIndex = 29
        Me.LblEkiHY16.Text = "本山"
        Me.LblEkiHY16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.Label49.Location = New System.Drawing.Point(377, 12)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(50, 30)
        Me.Label49.TabIndex = 55
        Me.Label49.Text = "手番"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTeban
        '
        Me.LblTeban.BackColor = System.Drawing.Color.White
        Me.LblTeban.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblTeban.Location = New System.Drawing.Point(428, 12)
        Me.LblTeban.Name = "LblTeban"
        Me.LblTeban.Size = New System.Drawing.Size(223, 30)
        Me.LblTeban.TabIndex = 56
        Me.LblTeban.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RdoRed
        '
        Me.RdoRed.AutoSize = True
        Me.RdoRed.BackColor = System.Drawing.Color.White
        Me.RdoRed.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RdoRed.ForeColor = System.Drawing.Color.Red
        Me.RdoRed.Location = New System.Drawing.Point(437, 17)
        Me.RdoRed.Name = "RdoRed"
        Me.RdoRed.Size = New System.Drawing.Size(43, 20)
        Me.RdoRed.TabIndex = 57
        Me.RdoRed.TabStop = True
        Me.RdoRed.Text = "赤"
        Me.RdoRed.UseVisualStyleBackColor = False
        '
        'RdoGreen
        '
        Me.RdoGreen.AutoSize = True
        Me.RdoGreen.BackColor = System.Drawing.Color.White
        Me.RdoGreen.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RdoGreen.ForeColor = System.Drawing.Color.Green
        Me.RdoGreen.Location = New System.Drawing.Point(492, 17)
        Me.RdoGreen.Name = "RdoGreen"
        Me.RdoGreen.Size = New System.Drawing.Size(43, 20)
        Me.RdoGreen.TabIndex = 58
        Me.RdoGreen.TabStop = True
        Me.RdoGreen.Text = "緑"
        Me.RdoGreen.UseVisualStyleBackColor = False
        '
        'RdoYellow
        '
        Me.RdoYellow.AutoSize = True
        Me.RdoYellow.BackColor = System.Drawing.Color.White
        Me.RdoYellow.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RdoYellow.ForeColor = System.Drawing.Color.Gold
        Me.RdoYellow.Location = New System.Drawing.Point(547, 17)
        Me.RdoYellow.Name = "RdoYellow"
        Me.RdoYellow.Size = New System.Drawing.Size(43, 20)
        Me.RdoYellow.TabIndex = 59
        Me.RdoYellow.TabStop = True
        Me.RdoYellow.Text = "黄"
        Me.RdoYellow.UseVisualStyleBackColor = False
        '
        'RdoBlue
        '
        Me.RdoBlue.AutoSize = True
        Me.RdoBlue.BackColor = System.Drawing.Color.White
        Me.RdoBlue.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RdoBlue.ForeColor = System.Drawing.Color.Blue
        Me.RdoBlue.Location = New System.Drawing.Point(602, 17)
        Me.RdoBlue.Name = "RdoBlue"
        Me.RdoBlue.Size = New System.Drawing.Size(43, 20)
        Me.RdoBlue.TabIndex = 60
        Me.RdoBlue.TabStop = True
        Me.RdoBlue.Text = "青"
        Me.RdoBlue.UseVisualStyleBackColor = False
        '
        'BtnRoll1
        '
        Me.BtnRoll1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BtnRoll1.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.BtnRoll1.Location = New System.Drawing.Point(684, 10)
        Me.BtnRoll1.Name = "BtnRoll1"
        Me.BtnRoll1.Size = New System.Drawing.Size(50, 34)
        Me.BtnRoll1.TabIndex = 61
        Me.BtnRoll1.Text = "Roll 1"
        Me.BtnRoll1.UseVisualStyleBackColor = False
        '
        'BtnRoll2
        '
        Me.BtnRoll2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BtnRoll2.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.BtnRoll2.Location = New System.Drawing.Point(735, 10)
        Me.BtnRoll2.Name = "BtnRoll2"
        Me.BtnRoll2.Size = New System.Drawing.Size(50, 34)
        Me.BtnRoll2.TabIndex = 62
        Me.BtnRoll2.Text = "Roll 2"
        Me.BtnRoll2.UseVisualStyleBackColor = False
        '
        'BtnRoll3
        '
        Me.BtnRoll3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BtnRoll3.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.BtnRoll3.Location = New System.Drawing.Point(786, 10)
        Me.BtnRoll3.Name = "BtnRoll3"
        Me.BtnRoll3.Size = New System.Drawing.Size(50, 34)
        Me.BtnRoll3.TabIndex = 63
        Me.BtnRoll3.Text = "Roll 3"
        Me.BtnRoll3.UseVisualStyleBackColor = False
        '
        'BtnRoll4
        '
        Me.BtnRoll4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BtnRoll4.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.BtnRoll4.Location = New System.Drawing.Point(837, 10)
        Me.BtnRoll4.Name = "BtnRoll4"
        Me.BtnRoll4.Size = New System.Drawing.Size(50, 34)
        Me.BtnRoll4.TabIndex = 64
        Me.BtnRoll4.Text = "Roll 4"
        Me.BtnRoll4.UseVisualStyleBackColor = False
        '
        'LblDice1
        '
        Me.LblDice1.BackColor = System.Drawing.Color.White
        Me.LblDice1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblDice1.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold)
        Me.LblDice1.Location = New System.Drawing.Point(888, 12)
        Me.LblDice1.Name = "LblDice1"
        Me.LblDice1.Size = New System.Drawing.Size(40, 30)
        Me.LblDice1.TabIndex = 65
        Me.LblDice1.Text = "6"
        Me.LblDice1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDice2
        '
        Me.LblDice2.BackColor = System.Drawing.Color.White
        Me.LblDice2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblDice2.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold)
        Me.LblDice2.Location = New System.Drawing.Point(929, 12)
        Me.LblDice2.Name = "LblDice2"
        Me.LblDice2.Size = New System.Drawing.Size(40, 30)
        Me.LblDice2.TabIndex = 66
        Me.LblDice2.Text = "6"
        Me.LblDice2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiTM04
        '
        Me.LblEkiTM04.BackColor = System.Drawing.Color.White
        Me.LblEkiTM04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiTM04.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiTM04.Location = New System.Drawing.Point(210, 162)
        Me.LblEkiTM04.Name = "LblEkiTM04"
        Me.LblEkiTM04.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiTM04.TabIndex = 67
        Me.LblEkiTM04.Text = "浄心"
        Me.LblEkiTM04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiTM05
        '
        Me.LblEkiTM05.BackColor = System.Drawing.Color.White
        Me.LblEkiTM05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiTM05.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiTM05.Location = New System.Drawing.Point(210, 222)
        Me.LblEkiTM05.Name = "LblEkiTM05"
        Me.LblEkiTM05.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiTM05.TabIndex = 69
        Me.LblEkiTM05.Text = "浅間町"
        Me.LblEkiTM05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiTM06
        '
        Me.LblEkiTM06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblEkiTM06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiTM06.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiTM06.Location = New System.Drawing.Point(210, 282)
        Me.LblEkiTM06.Name = "LblEkiTM06"
        Me.LblEkiTM06.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiTM06.TabIndex = 71
        Me.LblEkiTM06.Text = "丸の内"
        Me.LblEkiTM06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiSD03
        '
        Me.LblEkiSD03.BackColor = System.Drawing.Color.White
        Me.LblEkiSD03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiSD03.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiSD03.Location = New System.Drawing.Point(111, 282)
        Me.LblEkiSD03.Name = "LblEkiSD03"
        Me.LblEkiSD03.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiSD03.TabIndex = 73
        Me.LblEkiSD03.Text = "国際" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "センター"
        Me.LblEkiSD03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiMK06
        '
        Me.LblEkiMK06.BackColor = System.Drawing.Color.White
        Me.LblEkiMK06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiMK06.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiMK06.Location = New System.Drawing.Point(111, 762)
        Me.LblEkiMK06.Name = "LblEkiMK06"
        Me.LblEkiMK06.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiMK06.TabIndex = 75
        Me.LblEkiMK06.Text = "築地口"
        Me.LblEkiMK06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiMK04
        '
        Me.LblEkiMK04.BackColor = System.Drawing.Color.White
        Me.LblEkiMK04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiMK04.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiMK04.Location = New System.Drawing.Point(111, 642)
        Me.LblEkiMK04.Name = "LblEkiMK04"
        Me.LblEkiMK04.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiMK04.TabIndex = 77
        Me.LblEkiMK04.Text = "東海通"
        Me.LblEkiMK04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiMK03
        '
        Me.LblEkiMK03.BackColor = System.Drawing.Color.White
        Me.LblEkiMK03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiMK03.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiMK03.Location = New System.Drawing.Point(111, 582)
        Me.LblEkiMK03.Name = "LblEkiMK03"
        Me.LblEkiMK03.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiMK03.TabIndex = 79
        Me.LblEkiMK03.Text = "六番町"
        Me.LblEkiMK03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiMK02
        '
        Me.LblEkiMK02.BackColor = System.Drawing.Color.White
        Me.LblEkiMK02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiMK02.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiMK02.Location = New System.Drawing.Point(210, 582)
        Me.LblEkiMK02.Name = "LblEkiMK02"
        Me.LblEkiMK02.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiMK02.TabIndex = 81
        Me.LblEkiMK02.Text = "日比野"
        Me.LblEkiMK02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiKanayama
        '
        Me.LblEkiKanayama.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblEkiKanayama.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiKanayama.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiKanayama.Location = New System.Drawing.Point(309, 582)
        Me.LblEkiKanayama.Name = "LblEkiKanayama"
        Me.LblEkiKanayama.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiKanayama.TabIndex = 83
        Me.LblEkiKanayama.Text = "金山"
        Me.LblEkiKanayama.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiMJ02
        '
        Me.LblEkiMJ02.BackColor = System.Drawing.Color.White
        Me.LblEkiMJ02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiMJ02.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiMJ02.Location = New System.Drawing.Point(309, 522)
        Me.LblEkiMJ02.Name = "LblEkiMJ02"
        Me.LblEkiMJ02.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiMJ02.TabIndex = 85
        Me.LblEkiMJ02.Text = "東別院"
        Me.LblEkiMJ02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiMJ03
        '
        Me.LblEkiMJ03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblEkiMJ03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiMJ03.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiMJ03.Location = New System.Drawing.Point(309, 462)
        Me.LblEkiMJ03.Name = "LblEkiMJ03"
        Me.LblEkiMJ03.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiMJ03.TabIndex = 87
        Me.LblEkiMJ03.Text = "上前津"
        Me.LblEkiMJ03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiTM08
        '
        Me.LblEkiTM08.BackColor = System.Drawing.Color.White
        Me.LblEkiTM08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiTM08.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiTM08.Location = New System.Drawing.Point(210, 462)
        Me.LblEkiTM08.Name = "LblEkiTM08"
        Me.LblEkiTM08.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiTM08.TabIndex = 89
        Me.LblEkiTM08.Text = "大須観音"
        Me.LblEkiTM08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiHY09
        '
        Me.LblEkiHY09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblEkiHY09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiHY09.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiHY09.Location = New System.Drawing.Point(210, 342)
        Me.LblEkiHY09.Name = "LblEkiHY09"
        Me.LblEkiHY09.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiHY09.TabIndex = 91
        Me.LblEkiHY09.Text = "伏見"
        Me.LblEkiHY09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiMJ04
        '
        Me.LblEkiMJ04.BackColor = System.Drawing.Color.White
        Me.LblEkiMJ04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiMJ04.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiMJ04.Location = New System.Drawing.Point(309, 402)
        Me.LblEkiMJ04.Name = "LblEkiMJ04"
        Me.LblEkiMJ04.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiMJ04.TabIndex = 93
        Me.LblEkiMJ04.Text = "矢場町"
        Me.LblEkiMJ04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiHY10
        '
        Me.LblEkiHY10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblEkiHY10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiHY10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiHY10.Location = New System.Drawing.Point(309, 342)
        Me.LblEkiHY10.Name = "LblEkiHY10"
        Me.LblEkiHY10.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiHY10.TabIndex = 95
        Me.LblEkiHY10.Text = "栄"
        Me.LblEkiHY10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiMJ06
        '
        Me.LblEkiMJ06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblEkiMJ06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiMJ06.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiMJ06.Location = New System.Drawing.Point(309, 282)
        Me.LblEkiMJ06.Name = "LblEkiMJ06"
        Me.LblEkiMJ06.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiMJ06.TabIndex = 97
        Me.LblEkiMJ06.Text = "久屋大通"
        Me.LblEkiMJ06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiKD01
        '
        Me.LblEkiKD01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblEkiKD01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiKD01.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiKD01.Location = New System.Drawing.Point(606, 102)
        Me.LblEkiKD01.Name = "LblEkiKD01"
        Me.LblEkiKD01.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiKD01.TabIndex = 99
        Me.LblEkiKD01.Text = "上飯田"
        Me.LblEkiKD01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiMJ14
        '
        Me.LblEkiMJ14.BackColor = System.Drawing.Color.White
        Me.LblEkiMJ14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiMJ14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiMJ14.Location = New System.Drawing.Point(903, 162)
        Me.LblEkiMJ14.Name = "LblEkiMJ14"
        Me.LblEkiMJ14.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiMJ14.TabIndex = 106
        Me.LblEkiMJ14.Text = "砂田橋"
        Me.LblEkiMJ14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiMJ13
        '
        Me.LblEkiMJ13.BackColor = System.Drawing.Color.White
        Me.LblEkiMJ13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiMJ13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiMJ13.Location = New System.Drawing.Point(804, 162)
        Me.LblEkiMJ13.Name = "LblEkiMJ13"
        Me.LblEkiMJ13.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiMJ13.TabIndex = 105
        Me.LblEkiMJ13.Text = "ナゴヤドーム" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "前矢田"
        Me.LblEkiMJ13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiMJ12
        '
        Me.LblEkiMJ12.BackColor = System.Drawing.Color.White
        Me.LblEkiMJ12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiMJ12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiMJ12.Location = New System.Drawing.Point(705, 162)
        Me.LblEkiMJ12.Name = "LblEkiMJ12"
        Me.LblEkiMJ12.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiMJ12.TabIndex = 104
        Me.LblEkiMJ12.Text = "大曽根"
        Me.LblEkiMJ12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiHeiandori
        '
        Me.LblEkiHeiandori.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblEkiHeiandori.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiHeiandori.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiHeiandori.Location = New System.Drawing.Point(606, 162)
        Me.LblEkiHeiandori.Name = "LblEkiHeiandori"
        Me.LblEkiHeiandori.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiHeiandori.TabIndex = 103
        Me.LblEkiHeiandori.Text = "平安通"
        Me.LblEkiHeiandori.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiMJ10
        '
        Me.LblEkiMJ10.BackColor = System.Drawing.Color.White
        Me.LblEkiMJ10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiMJ10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiMJ10.Location = New System.Drawing.Point(507, 162)
        Me.LblEkiMJ10.Name = "LblEkiMJ10"
        Me.LblEkiMJ10.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiMJ10.TabIndex = 102
        Me.LblEkiMJ10.Text = "志賀本通"
        Me.LblEkiMJ10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiMJ09
        '
        Me.LblEkiMJ09.BackColor = System.Drawing.Color.White
        Me.LblEkiMJ09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiMJ09.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiMJ09.Location = New System.Drawing.Point(408, 162)
        Me.LblEkiMJ09.Name = "LblEkiMJ09"
        Me.LblEkiMJ09.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiMJ09.TabIndex = 101
        Me.LblEkiMJ09.Text = "黒川"
        Me.LblEkiMJ09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiHY22
        '
        Me.LblEkiHY22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblEkiHY22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiHY22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiHY22.Location = New System.Drawing.Point(1101, 102)
        Me.LblEkiHY22.Name = "LblEkiHY22"
        Me.LblEkiHY22.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiHY22.TabIndex = 119
        Me.LblEkiHY22.Text = "藤が丘"
        Me.LblEkiHY22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiHY21
        '
        Me.LblEkiHY21.BackColor = System.Drawing.Color.White
        Me.LblEkiHY21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiHY21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiHY21.Location = New System.Drawing.Point(1101, 162)
        Me.LblEkiHY21.Name = "LblEkiHY21"
        Me.LblEkiHY21.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiHY21.TabIndex = 117
        Me.LblEkiHY21.Text = "本郷"
        Me.LblEkiHY21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiHY20
        '
        Me.LblEkiHY20.BackColor = System.Drawing.Color.White
        Me.LblEkiHY20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiHY20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiHY20.Location = New System.Drawing.Point(1101, 222)
        Me.LblEkiHY20.Name = "LblEkiHY20"
        Me.LblEkiHY20.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiHY20.TabIndex = 115
        Me.LblEkiHY20.Text = "上社"
        Me.LblEkiHY20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiHY19
        '
        Me.LblEkiHY19.BackColor = System.Drawing.Color.White
        Me.LblEkiHY19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiHY19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiHY19.Location = New System.Drawing.Point(1101, 282)
        Me.LblEkiHY19.Name = "LblEkiHY19"
        Me.LblEkiHY19.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiHY19.TabIndex = 113
        Me.LblEkiHY19.Text = "一社"
        Me.LblEkiHY19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiMJ15
        '
        Me.LblEkiMJ15.BackColor = System.Drawing.Color.White
        Me.LblEkiMJ15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiMJ15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiMJ15.Location = New System.Drawing.Point(903, 222)
        Me.LblEkiMJ15.Name = "LblEkiMJ15"
        Me.LblEkiMJ15.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiMJ15.TabIndex = 123
        Me.LblEkiMJ15.Text = "茶屋ヶ坂"
        Me.LblEkiMJ15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiMJ16
        '
        Me.LblEkiMJ16.BackColor = System.Drawing.Color.White
        Me.LblEkiMJ16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiMJ16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiMJ16.Location = New System.Drawing.Point(903, 282)
        Me.LblEkiMJ16.Name = "LblEkiMJ16"
        Me.LblEkiMJ16.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiMJ16.TabIndex = 121
        Me.LblEkiMJ16.Text = "自由ヶ丘"
        Me.LblEkiMJ16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiSD06
        '
        Me.LblEkiSD06.BackColor = System.Drawing.Color.White
        Me.LblEkiSD06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiSD06.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiSD06.Location = New System.Drawing.Point(507, 282)
        Me.LblEkiSD06.Name = "LblEkiSD06"
        Me.LblEkiSD06.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiSD06.TabIndex = 125
        Me.LblEkiSD06.Text = "高岳"
        Me.LblEkiSD06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiSD09
        '
        Me.LblEkiSD09.BackColor = System.Drawing.Color.White
        Me.LblEkiSD09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiSD09.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiSD09.Location = New System.Drawing.Point(606, 402)
        Me.LblEkiSD09.Name = "LblEkiSD09"
        Me.LblEkiSD09.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiSD09.TabIndex = 127
        Me.LblEkiSD09.Text = "吹上"
        Me.LblEkiSD09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiTM12
        '
        Me.LblEkiTM12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblEkiTM12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiTM12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiTM12.Location = New System.Drawing.Point(606, 522)
        Me.LblEkiTM12.Name = "LblEkiTM12"
        Me.LblEkiTM12.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiTM12.TabIndex = 133
        Me.LblEkiTM12.Text = "御器所"
        Me.LblEkiTM12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiSD11
        '
        Me.LblEkiSD11.BackColor = System.Drawing.Color.White
        Me.LblEkiSD11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiSD11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiSD11.Location = New System.Drawing.Point(606, 582)
        Me.LblEkiSD11.Name = "LblEkiSD11"
        Me.LblEkiSD11.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiSD11.TabIndex = 131
        Me.LblEkiSD11.Text = "桜山"
        Me.LblEkiSD11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiSD12
        '
        Me.LblEkiSD12.BackColor = System.Drawing.Color.White
        Me.LblEkiSD12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiSD12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiSD12.Location = New System.Drawing.Point(606, 642)
        Me.LblEkiSD12.Name = "LblEkiSD12"
        Me.LblEkiSD12.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiSD12.TabIndex = 129
        Me.LblEkiSD12.Text = "瑞穂区役所"
        Me.LblEkiSD12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiSD13
        '
        Me.LblEkiSD13.BackColor = System.Drawing.Color.White
        Me.LblEkiSD13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiSD13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiSD13.Location = New System.Drawing.Point(606, 702)
        Me.LblEkiSD13.Name = "LblEkiSD13"
        Me.LblEkiSD13.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiSD13.TabIndex = 139
        Me.LblEkiSD13.Text = "瑞穂運" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "動場西"
        Me.LblEkiSD13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiMJ23
        '
        Me.LblEkiMJ23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblEkiMJ23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiMJ23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiMJ23.Location = New System.Drawing.Point(606, 762)
        Me.LblEkiMJ23.Name = "LblEkiMJ23"
        Me.LblEkiMJ23.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiMJ23.TabIndex = 137
        Me.LblEkiMJ23.Text = "新瑞橋"
        Me.LblEkiMJ23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiSD15
        '
        Me.LblEkiSD15.BackColor = System.Drawing.Color.White
        Me.LblEkiSD15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiSD15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiSD15.Location = New System.Drawing.Point(606, 822)
        Me.LblEkiSD15.Name = "LblEkiSD15"
        Me.LblEkiSD15.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiSD15.TabIndex = 135
        Me.LblEkiSD15.Text = "桜本町"
        Me.LblEkiSD15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiMJ28
        '
        Me.LblEkiMJ28.BackColor = System.Drawing.Color.White
        Me.LblEkiMJ28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiMJ28.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiMJ28.Location = New System.Drawing.Point(309, 642)
        Me.LblEkiMJ28.Name = "LblEkiMJ28"
        Me.LblEkiMJ28.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiMJ28.TabIndex = 145
        Me.LblEkiMJ28.Text = "西高蔵"
        Me.LblEkiMJ28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiMJ27
        '
        Me.LblEkiMJ27.BackColor = System.Drawing.Color.White
        Me.LblEkiMJ27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiMJ27.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiMJ27.Location = New System.Drawing.Point(309, 702)
        Me.LblEkiMJ27.Name = "LblEkiMJ27"
        Me.LblEkiMJ27.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiMJ27.TabIndex = 143
        Me.LblEkiMJ27.Text = "熱田神宮西"
        Me.LblEkiMJ27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiMJ26
        '
        Me.LblEkiMJ26.BackColor = System.Drawing.Color.White
        Me.LblEkiMJ26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiMJ26.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiMJ26.Location = New System.Drawing.Point(309, 762)
        Me.LblEkiMJ26.Name = "LblEkiMJ26"
        Me.LblEkiMJ26.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiMJ26.TabIndex = 141
        Me.LblEkiMJ26.Text = "熱田神宮" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "伝馬町"
        Me.LblEkiMJ26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiMJ25
        '
        Me.LblEkiMJ25.BackColor = System.Drawing.Color.White
        Me.LblEkiMJ25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiMJ25.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiMJ25.Location = New System.Drawing.Point(408, 762)
        Me.LblEkiMJ25.Name = "LblEkiMJ25"
        Me.LblEkiMJ25.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiMJ25.TabIndex = 149
        Me.LblEkiMJ25.Text = "堀田"
        Me.LblEkiMJ25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiMJ24
        '
        Me.LblEkiMJ24.BackColor = System.Drawing.Color.White
        Me.LblEkiMJ24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiMJ24.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiMJ24.Location = New System.Drawing.Point(507, 762)
        Me.LblEkiMJ24.Name = "LblEkiMJ24"
        Me.LblEkiMJ24.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiMJ24.TabIndex = 147
        Me.LblEkiMJ24.Text = "妙音通"
        Me.LblEkiMJ24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiSD17
        '
        Me.LblEkiSD17.BackColor = System.Drawing.Color.White
        Me.LblEkiSD17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiSD17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiSD17.Location = New System.Drawing.Point(804, 822)
        Me.LblEkiSD17.Name = "LblEkiSD17"
        Me.LblEkiSD17.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiSD17.TabIndex = 155
        Me.LblEkiSD17.Text = "野並"
        Me.LblEkiSD17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiSD18
        '
        Me.LblEkiSD18.BackColor = System.Drawing.Color.White
        Me.LblEkiSD18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiSD18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiSD18.Location = New System.Drawing.Point(903, 822)
        Me.LblEkiSD18.Name = "LblEkiSD18"
        Me.LblEkiSD18.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiSD18.TabIndex = 153
        Me.LblEkiSD18.Text = "鳴子北"
        Me.LblEkiSD18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiSD16
        '
        Me.LblEkiSD16.BackColor = System.Drawing.Color.White
        Me.LblEkiSD16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiSD16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiSD16.Location = New System.Drawing.Point(705, 822)
        Me.LblEkiSD16.Name = "LblEkiSD16"
        Me.LblEkiSD16.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiSD16.TabIndex = 151
        Me.LblEkiSD16.Text = "鶴里"
        Me.LblEkiSD16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiSD21
        '
        Me.LblEkiSD21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblEkiSD21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiSD21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiSD21.Location = New System.Drawing.Point(1002, 702)
        Me.LblEkiSD21.Name = "LblEkiSD21"
        Me.LblEkiSD21.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiSD21.TabIndex = 161
        Me.LblEkiSD21.Text = "徳重"
        Me.LblEkiSD21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiSD20
        '
        Me.LblEkiSD20.BackColor = System.Drawing.Color.White
        Me.LblEkiSD20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiSD20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiSD20.Location = New System.Drawing.Point(1002, 762)
        Me.LblEkiSD20.Name = "LblEkiSD20"
        Me.LblEkiSD20.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiSD20.TabIndex = 159
        Me.LblEkiSD20.Text = "神沢"
        Me.LblEkiSD20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiSD19
        '
        Me.LblEkiSD19.BackColor = System.Drawing.Color.White
        Me.LblEkiSD19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiSD19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiSD19.Location = New System.Drawing.Point(1002, 822)
        Me.LblEkiSD19.Name = "LblEkiSD19"
        Me.LblEkiSD19.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiSD19.TabIndex = 157
        Me.LblEkiSD19.Text = "相生山"
        Me.LblEkiSD19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiTM18
        '
        Me.LblEkiTM18.BackColor = System.Drawing.Color.White
        Me.LblEkiTM18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiTM18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiTM18.Location = New System.Drawing.Point(1101, 582)
        Me.LblEkiTM18.Name = "LblEkiTM18"
        Me.LblEkiTM18.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiTM18.TabIndex = 167
        Me.LblEkiTM18.Text = "原"
        Me.LblEkiTM18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiTM19
        '
        Me.LblEkiTM19.BackColor = System.Drawing.Color.White
        Me.LblEkiTM19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiTM19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiTM19.Location = New System.Drawing.Point(1101, 642)
        Me.LblEkiTM19.Name = "LblEkiTM19"
        Me.LblEkiTM19.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiTM19.TabIndex = 165
        Me.LblEkiTM19.Text = "平針"
        Me.LblEkiTM19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiTM20
        '
        Me.LblEkiTM20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblEkiTM20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiTM20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiTM20.Location = New System.Drawing.Point(1101, 702)
        Me.LblEkiTM20.Name = "LblEkiTM20"
        Me.LblEkiTM20.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiTM20.TabIndex = 163
        Me.LblEkiTM20.Text = "赤池"
        Me.LblEkiTM20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiTM16
        '
        Me.LblEkiTM16.BackColor = System.Drawing.Color.White
        Me.LblEkiTM16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiTM16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiTM16.Location = New System.Drawing.Point(1002, 522)
        Me.LblEkiTM16.Name = "LblEkiTM16"
        Me.LblEkiTM16.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiTM16.TabIndex = 175
        Me.LblEkiTM16.Text = "塩釜口"
        Me.LblEkiTM16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiTM14
        '
        Me.LblEkiTM14.BackColor = System.Drawing.Color.White
        Me.LblEkiTM14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiTM14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiTM14.Location = New System.Drawing.Point(804, 522)
        Me.LblEkiTM14.Name = "LblEkiTM14"
        Me.LblEkiTM14.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiTM14.TabIndex = 173
        Me.LblEkiTM14.Text = "いりなか"
        Me.LblEkiTM14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiMJ20
        '
        Me.LblEkiMJ20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblEkiMJ20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiMJ20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiMJ20.Location = New System.Drawing.Point(903, 522)
        Me.LblEkiMJ20.Name = "LblEkiMJ20"
        Me.LblEkiMJ20.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiMJ20.TabIndex = 171
        Me.LblEkiMJ20.Text = "八事"
        Me.LblEkiMJ20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiTM13
        '
        Me.LblEkiTM13.BackColor = System.Drawing.Color.White
        Me.LblEkiTM13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiTM13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiTM13.Location = New System.Drawing.Point(705, 522)
        Me.LblEkiTM13.Name = "LblEkiTM13"
        Me.LblEkiTM13.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiTM13.TabIndex = 169
        Me.LblEkiTM13.Text = "川名"
        Me.LblEkiTM13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiTM17
        '
        Me.LblEkiTM17.BackColor = System.Drawing.Color.White
        Me.LblEkiTM17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiTM17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiTM17.Location = New System.Drawing.Point(1101, 522)
        Me.LblEkiTM17.Name = "LblEkiTM17"
        Me.LblEkiTM17.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiTM17.TabIndex = 177
        Me.LblEkiTM17.Text = "植田"
        Me.LblEkiTM17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiMJ21
        '
        Me.LblEkiMJ21.BackColor = System.Drawing.Color.White
        Me.LblEkiMJ21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiMJ21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiMJ21.Location = New System.Drawing.Point(903, 762)
        Me.LblEkiMJ21.Name = "LblEkiMJ21"
        Me.LblEkiMJ21.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiMJ21.TabIndex = 181
        Me.LblEkiMJ21.Text = "総合リハビリ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "センター"
        Me.LblEkiMJ21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiMJ22
        '
        Me.LblEkiMJ22.BackColor = System.Drawing.Color.White
        Me.LblEkiMJ22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiMJ22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiMJ22.Location = New System.Drawing.Point(705, 762)
        Me.LblEkiMJ22.Name = "LblEkiMJ22"
        Me.LblEkiMJ22.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiMJ22.TabIndex = 179
        Me.LblEkiMJ22.Text = "瑞穂運" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "動場東"
        Me.LblEkiMJ22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiMJ18
        '
        Me.LblEkiMJ18.BackColor = System.Drawing.Color.White
        Me.LblEkiMJ18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiMJ18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiMJ18.Location = New System.Drawing.Point(903, 402)
        Me.LblEkiMJ18.Name = "LblEkiMJ18"
        Me.LblEkiMJ18.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiMJ18.TabIndex = 185
        Me.LblEkiMJ18.Text = "名古屋大学"
        Me.LblEkiMJ18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiMJ19
        '
        Me.LblEkiMJ19.BackColor = System.Drawing.Color.White
        Me.LblEkiMJ19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiMJ19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiMJ19.Location = New System.Drawing.Point(903, 462)
        Me.LblEkiMJ19.Name = "LblEkiMJ19"
        Me.LblEkiMJ19.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiMJ19.TabIndex = 183
        Me.LblEkiMJ19.Text = "八事日赤"
        Me.LblEkiMJ19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiTM10
        '
        Me.LblEkiTM10.BackColor = System.Drawing.Color.White
        Me.LblEkiTM10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiTM10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiTM10.Location = New System.Drawing.Point(408, 462)
        Me.LblEkiTM10.Name = "LblEkiTM10"
        Me.LblEkiTM10.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiTM10.TabIndex = 189
        Me.LblEkiTM10.Text = "鶴舞"
        Me.LblEkiTM10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiTM11
        '
        Me.LblEkiTM11.BackColor = System.Drawing.Color.White
        Me.LblEkiTM11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiTM11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiTM11.Location = New System.Drawing.Point(408, 522)
        Me.LblEkiTM11.Name = "LblEkiTM11"
        Me.LblEkiTM11.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiTM11.TabIndex = 187
        Me.LblEkiTM11.Text = "荒畑"
        Me.LblEkiTM11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEkiSD07
        '
        Me.LblEkiSD07.BackColor = System.Drawing.Color.White
        Me.LblEkiSD07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEkiSD07.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblEkiSD07.Location = New System.Drawing.Point(606, 282)
        Me.LblEkiSD07.Name = "LblEkiSD07"
        Me.LblEkiSD07.Size = New System.Drawing.Size(80, 36)
        Me.LblEkiSD07.TabIndex = 191
        Me.LblEkiSD07.Text = "車道"
        Me.LblEkiSD07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label191
        '
        Me.Label191.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label191.Location = New System.Drawing.Point(191, 290)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(19, 20)
        Me.Label191.TabIndex = 206
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label192
        '
        Me.Label192.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label192.Location = New System.Drawing.Point(290, 290)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(19, 20)
        Me.Label192.TabIndex = 207
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label193
        '
        Me.Label193.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label193.Location = New System.Drawing.Point(587, 290)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(19, 20)
        Me.Label193.TabIndex = 208
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label194
        '
        Me.Label194.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label194.Location = New System.Drawing.Point(389, 290)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(118, 20)
        Me.Label194.TabIndex = 209
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label195
        '
        Me.Label195.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label195.Location = New System.Drawing.Point(140, 318)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(20, 24)
        Me.Label195.TabIndex = 210
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label196
        '
        Me.Label196.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label196.Location = New System.Drawing.Point(140, 378)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(20, 24)
        Me.Label196.TabIndex = 211
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label197
        '
        Me.Label197.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label197.Location = New System.Drawing.Point(635, 318)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(20, 24)
        Me.Label197.TabIndex = 212
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label198
        '
        Me.Label198.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label198.Location = New System.Drawing.Point(635, 378)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(20, 24)
        Me.Label198.TabIndex = 213
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label199
        '
        Me.Label199.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label199.Location = New System.Drawing.Point(635, 438)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(20, 84)
        Me.Label199.TabIndex = 214
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label200
        '
        Me.Label200.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label200.Location = New System.Drawing.Point(635, 618)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(20, 24)
        Me.Label200.TabIndex = 216
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label201
        '
        Me.Label201.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label201.Location = New System.Drawing.Point(635, 558)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(20, 24)
        Me.Label201.TabIndex = 215
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label202
        '
        Me.Label202.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label202.Location = New System.Drawing.Point(635, 738)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(20, 24)
        Me.Label202.TabIndex = 218
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label203
        '
        Me.Label203.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label203.Location = New System.Drawing.Point(635, 678)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(20, 24)
        Me.Label203.TabIndex = 217
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label204
        '
        Me.Label204.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label204.Location = New System.Drawing.Point(635, 798)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(20, 24)
        Me.Label204.TabIndex = 219
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label205
        '
        Me.Label205.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label205.Location = New System.Drawing.Point(884, 830)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(19, 20)
        Me.Label205.TabIndex = 222
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label206
        '
        Me.Label206.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label206.Location = New System.Drawing.Point(785, 830)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(19, 20)
        Me.Label206.TabIndex = 221
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label207
        '
        Me.Label207.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label207.Location = New System.Drawing.Point(686, 830)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(19, 20)
        Me.Label207.TabIndex = 220
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label208
        '
        Me.Label208.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label208.Location = New System.Drawing.Point(983, 830)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(19, 20)
        Me.Label208.TabIndex = 223
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label209
        '
        Me.Label209.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label209.Location = New System.Drawing.Point(1031, 798)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(20, 24)
        Me.Label209.TabIndex = 225
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label210
        '
        Me.Label210.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label210.Location = New System.Drawing.Point(1031, 738)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(20, 24)
        Me.Label210.TabIndex = 224
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label211
        '
        Me.Label211.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label211.Location = New System.Drawing.Point(41, 618)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(20, 24)
        Me.Label211.TabIndex = 230
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label212
        '
        Me.Label212.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label212.Location = New System.Drawing.Point(41, 558)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(20, 24)
        Me.Label212.TabIndex = 229
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label213
        '
        Me.Label213.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label213.Location = New System.Drawing.Point(41, 498)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(20, 24)
        Me.Label213.TabIndex = 228
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label214
        '
        Me.Label214.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label214.Location = New System.Drawing.Point(41, 438)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(20, 24)
        Me.Label214.TabIndex = 227
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label215
        '
        Me.Label215.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label215.Location = New System.Drawing.Point(41, 378)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(20, 24)
        Me.Label215.TabIndex = 226
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label216
        '
        Me.Label216.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label216.Location = New System.Drawing.Point(41, 678)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(20, 24)
        Me.Label216.TabIndex = 231
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label217
        '
        Me.Label217.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label217.Location = New System.Drawing.Point(1130, 318)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(20, 24)
        Me.Label217.TabIndex = 235
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label218
        '
        Me.Label218.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label218.Location = New System.Drawing.Point(1130, 258)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(20, 24)
        Me.Label218.TabIndex = 234
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label219
        '
        Me.Label219.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label219.Location = New System.Drawing.Point(1130, 198)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(20, 24)
        Me.Label219.TabIndex = 233
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label220
        '
        Me.Label220.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label220.Location = New System.Drawing.Point(1130, 138)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(20, 24)
        Me.Label220.TabIndex = 232
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label221
        '
        Me.Label221.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label221.Location = New System.Drawing.Point(389, 350)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(19, 20)
        Me.Label221.TabIndex = 239
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label222
        '
        Me.Label222.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label222.Location = New System.Drawing.Point(290, 350)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(19, 20)
        Me.Label222.TabIndex = 238
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label223
        '
        Me.Label223.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label223.Location = New System.Drawing.Point(191, 350)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(19, 20)
        Me.Label223.TabIndex = 237
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label224
        '
        Me.Label224.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label224.Location = New System.Drawing.Point(92, 350)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(19, 20)
        Me.Label224.TabIndex = 236
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label225
        '
        Me.Label225.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label225.Location = New System.Drawing.Point(785, 350)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(19, 20)
        Me.Label225.TabIndex = 243
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label226
        '
        Me.Label226.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label226.Location = New System.Drawing.Point(686, 350)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(19, 20)
        Me.Label226.TabIndex = 242
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label227
        '
        Me.Label227.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label227.Location = New System.Drawing.Point(587, 350)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(19, 20)
        Me.Label227.TabIndex = 241
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label228
        '
        Me.Label228.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label228.Location = New System.Drawing.Point(488, 350)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(19, 20)
        Me.Label228.TabIndex = 240
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label229
        '
        Me.Label229.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label229.Location = New System.Drawing.Point(1082, 350)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(19, 20)
        Me.Label229.TabIndex = 246
        Me.Label229.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label230
        '
        Me.Label230.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label230.Location = New System.Drawing.Point(983, 350)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(19, 20)
        Me.Label230.TabIndex = 245
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label231
        '
        Me.Label231.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label231.Location = New System.Drawing.Point(884, 350)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(19, 20)
        Me.Label231.TabIndex = 244
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label232
        '
        Me.Label232.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label232.Location = New System.Drawing.Point(191, 110)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(19, 20)
        Me.Label232.TabIndex = 248
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label233
        '
        Me.Label233.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label233.Location = New System.Drawing.Point(92, 110)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(19, 20)
        Me.Label233.TabIndex = 247
        Me.Label233.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label234
        '
        Me.Label234.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label234.Location = New System.Drawing.Point(239, 318)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(20, 24)
        Me.Label234.TabIndex = 252
        Me.Label234.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label235
        '
        Me.Label235.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label235.Location = New System.Drawing.Point(239, 258)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(20, 24)
        Me.Label235.TabIndex = 251
        Me.Label235.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label236
        '
        Me.Label236.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label236.Location = New System.Drawing.Point(239, 198)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(20, 24)
        Me.Label236.TabIndex = 250
        Me.Label236.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label237
        '
        Me.Label237.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label237.Location = New System.Drawing.Point(239, 138)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(20, 24)
        Me.Label237.TabIndex = 249
        Me.Label237.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label238
        '
        Me.Label238.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label238.Location = New System.Drawing.Point(1130, 678)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(20, 24)
        Me.Label238.TabIndex = 255
        Me.Label238.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label239
        '
        Me.Label239.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label239.Location = New System.Drawing.Point(1130, 618)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(20, 24)
        Me.Label239.TabIndex = 254
        Me.Label239.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label240
        '
        Me.Label240.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label240.Location = New System.Drawing.Point(1130, 558)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(20, 24)
        Me.Label240.TabIndex = 253
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label241
        '
        Me.Label241.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label241.Location = New System.Drawing.Point(239, 378)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(20, 84)
        Me.Label241.TabIndex = 256
        Me.Label241.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label242
        '
        Me.Label242.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label242.Location = New System.Drawing.Point(389, 470)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(19, 20)
        Me.Label242.TabIndex = 258
        Me.Label242.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label243
        '
        Me.Label243.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label243.Location = New System.Drawing.Point(290, 470)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(19, 20)
        Me.Label243.TabIndex = 257
        Me.Label243.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label244
        '
        Me.Label244.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label244.Location = New System.Drawing.Point(437, 498)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(20, 24)
        Me.Label244.TabIndex = 259
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label245
        '
        Me.Label245.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label245.Location = New System.Drawing.Point(1082, 530)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(19, 20)
        Me.Label245.TabIndex = 264
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label246
        '
        Me.Label246.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label246.Location = New System.Drawing.Point(983, 530)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(19, 20)
        Me.Label246.TabIndex = 263
        Me.Label246.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label247
        '
        Me.Label247.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label247.Location = New System.Drawing.Point(884, 530)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(19, 20)
        Me.Label247.TabIndex = 262
        Me.Label247.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label248
        '
        Me.Label248.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label248.Location = New System.Drawing.Point(785, 530)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(19, 20)
        Me.Label248.TabIndex = 261
        Me.Label248.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label249
        '
        Me.Label249.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label249.Location = New System.Drawing.Point(686, 530)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(19, 20)
        Me.Label249.TabIndex = 260
        Me.Label249.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label250
        '
        Me.Label250.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label250.Location = New System.Drawing.Point(488, 530)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(118, 20)
        Me.Label250.TabIndex = 265
        Me.Label250.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnExit
        '
        Me.BtnExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnExit.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.BtnExit.Location = New System.Drawing.Point(1101, 12)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(80, 40)
        Me.BtnExit.TabIndex = 266
        Me.BtnExit.Text = "終了"
        Me.BtnExit.UseVisualStyleBackColor = False
        '
        'LblSenroKD01
        '
        Me.LblSenroKD01.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LblSenroKD01.Location = New System.Drawing.Point(635, 138)
        Me.LblSenroKD01.Name = "LblSenroKD01"
        Me.LblSenroKD01.Size = New System.Drawing.Size(20, 24)
        Me.LblSenroKD01.TabIndex = 267
        Me.LblSenroKD01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label252
        '
        Me.Label252.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label252.Location = New System.Drawing.Point(338, 738)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(20, 24)
        Me.Label252.TabIndex = 273
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label253
        '
        Me.Label253.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label253.Location = New System.Drawing.Point(338, 678)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(20, 24)
        Me.Label253.TabIndex = 272
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label254
        '
        Me.Label254.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label254.Location = New System.Drawing.Point(338, 618)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(20, 24)
        Me.Label254.TabIndex = 271
        Me.Label254.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label255
        '
        Me.Label255.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label255.Location = New System.Drawing.Point(338, 558)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(20, 24)
        Me.Label255.TabIndex = 270
        Me.Label255.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label256
        '
        Me.Label256.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label256.Location = New System.Drawing.Point(338, 498)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(20, 24)
        Me.Label256.TabIndex = 269
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label257
        '
        Me.Label257.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label257.Location = New System.Drawing.Point(338, 438)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(20, 24)
        Me.Label257.TabIndex = 268
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label258
        '
        Me.Label258.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label258.Location = New System.Drawing.Point(338, 378)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(20, 24)
        Me.Label258.TabIndex = 277
        Me.Label258.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label259
        '
        Me.Label259.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label259.Location = New System.Drawing.Point(338, 318)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(20, 24)
        Me.Label259.TabIndex = 276
        Me.Label259.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label260
        '
        Me.Label260.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label260.Location = New System.Drawing.Point(338, 258)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(20, 24)
        Me.Label260.TabIndex = 275
        Me.Label260.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label261
        '
        Me.Label261.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label261.Location = New System.Drawing.Point(338, 198)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(20, 24)
        Me.Label261.TabIndex = 274
        Me.Label261.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label262
        '
        Me.Label262.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label262.Location = New System.Drawing.Point(932, 378)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(20, 24)
        Me.Label262.TabIndex = 284
        Me.Label262.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label263
        '
        Me.Label263.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label263.Location = New System.Drawing.Point(932, 318)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(20, 24)
        Me.Label263.TabIndex = 283
        Me.Label263.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label266
        '
        Me.Label266.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label266.Location = New System.Drawing.Point(932, 558)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(20, 204)
        Me.Label266.TabIndex = 280
        Me.Label266.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label267
        '
        Me.Label267.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label267.Location = New System.Drawing.Point(932, 498)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(20, 24)
        Me.Label267.TabIndex = 279
        Me.Label267.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label268
        '
        Me.Label268.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label268.Location = New System.Drawing.Point(932, 438)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(20, 24)
        Me.Label268.TabIndex = 278
        Me.Label268.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label270
        '
        Me.Label270.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label270.Location = New System.Drawing.Point(686, 170)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(19, 20)
        Me.Label270.TabIndex = 289
        Me.Label270.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label271
        '
        Me.Label271.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label271.Location = New System.Drawing.Point(587, 170)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(19, 20)
        Me.Label271.TabIndex = 288
        Me.Label271.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label272
        '
        Me.Label272.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label272.Location = New System.Drawing.Point(488, 170)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(19, 20)
        Me.Label272.TabIndex = 287
        Me.Label272.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label273
        '
        Me.Label273.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label273.Location = New System.Drawing.Point(389, 170)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(19, 20)
        Me.Label273.TabIndex = 286
        Me.Label273.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label275
        '
        Me.Label275.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label275.Location = New System.Drawing.Point(785, 770)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(118, 20)
        Me.Label275.TabIndex = 295
        Me.Label275.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label276
        '
        Me.Label276.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label276.Location = New System.Drawing.Point(686, 770)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(19, 20)
        Me.Label276.TabIndex = 294
        Me.Label276.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label277
        '
        Me.Label277.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label277.Location = New System.Drawing.Point(587, 770)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(19, 20)
        Me.Label277.TabIndex = 293
        Me.Label277.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label278
        '
        Me.Label278.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label278.Location = New System.Drawing.Point(488, 770)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(19, 20)
        Me.Label278.TabIndex = 292
        Me.Label278.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label279
        '
        Me.Label279.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label279.Location = New System.Drawing.Point(389, 770)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(19, 20)
        Me.Label279.TabIndex = 291
        Me.Label279.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblSenroMK02
        '
        Me.LblSenroMK02.BackColor = System.Drawing.Color.Teal
        Me.LblSenroMK02.Location = New System.Drawing.Point(290, 590)
        Me.LblSenroMK02.Name = "LblSenroMK02"
        Me.LblSenroMK02.Size = New System.Drawing.Size(19, 20)
        Me.LblSenroMK02.TabIndex = 297
        Me.LblSenroMK02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblSenroMK03
        '
        Me.LblSenroMK03.BackColor = System.Drawing.Color.Teal
        Me.LblSenroMK03.Location = New System.Drawing.Point(191, 590)
        Me.LblSenroMK03.Name = "LblSenroMK03"
        Me.LblSenroMK03.Size = New System.Drawing.Size(19, 20)
        Me.LblSenroMK03.TabIndex = 296
        Me.LblSenroMK03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblSenroMK07
        '
        Me.LblSenroMK07.BackColor = System.Drawing.Color.Teal
        Me.LblSenroMK07.Location = New System.Drawing.Point(140, 798)
        Me.LblSenroMK07.Name = "LblSenroMK07"
        Me.LblSenroMK07.Size = New System.Drawing.Size(20, 24)
        Me.LblSenroMK07.TabIndex = 301
        Me.LblSenroMK07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblSenroMK06
        '
        Me.LblSenroMK06.BackColor = System.Drawing.Color.Teal
        Me.LblSenroMK06.Location = New System.Drawing.Point(140, 738)
        Me.LblSenroMK06.Name = "LblSenroMK06"
        Me.LblSenroMK06.Size = New System.Drawing.Size(20, 24)
        Me.LblSenroMK06.TabIndex = 300
        Me.LblSenroMK06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblSenroMK05
        '
        Me.LblSenroMK05.BackColor = System.Drawing.Color.Teal
        Me.LblSenroMK05.Location = New System.Drawing.Point(140, 678)
        Me.LblSenroMK05.Name = "LblSenroMK05"
        Me.LblSenroMK05.Size = New System.Drawing.Size(20, 24)
        Me.LblSenroMK05.TabIndex = 299
        Me.LblSenroMK05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblSenroMK04
        '
        Me.LblSenroMK04.BackColor = System.Drawing.Color.Teal
        Me.LblSenroMK04.Location = New System.Drawing.Point(140, 618)
        Me.LblSenroMK04.Name = "LblSenroMK04"
        Me.LblSenroMK04.Size = New System.Drawing.Size(20, 24)
        Me.LblSenroMK04.TabIndex = 298
        Me.LblSenroMK04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label286
        '
        Me.Label286.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label286.Location = New System.Drawing.Point(1001, 57)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(28, 16)
        Me.Label286.TabIndex = 302
        Me.Label286.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.Font = New System.Drawing.Font("MS UI Gothic", 9.5!)
        Me.Label287.Location = New System.Drawing.Point(1033, 58)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(46, 13)
        Me.Label287.TabIndex = 303
        Me.Label287.Text = "東山線"
        '
        'Label288
        '
        Me.Label288.AutoSize = True
        Me.Label288.Font = New System.Drawing.Font("MS UI Gothic", 9.5!)
        Me.Label288.Location = New System.Drawing.Point(1033, 83)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(46, 13)
        Me.Label288.TabIndex = 305
        Me.Label288.Text = "名城線"
        '
        'Label289
        '
        Me.Label289.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label289.Location = New System.Drawing.Point(1001, 82)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(28, 16)
        Me.Label289.TabIndex = 304
        Me.Label289.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label290
        '
        Me.Label290.AutoSize = True
        Me.Label290.Font = New System.Drawing.Font("MS UI Gothic", 9.5!)
        Me.Label290.Location = New System.Drawing.Point(1033, 108)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(46, 13)
        Me.Label290.TabIndex = 307
        Me.Label290.Text = "鶴舞線"
        '
        'Label291
        '
        Me.Label291.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label291.Location = New System.Drawing.Point(1001, 107)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(28, 16)
        Me.Label291.TabIndex = 306
        Me.Label291.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblKamiiidasen2
        '
        Me.LblKamiiidasen2.AutoSize = True
        Me.LblKamiiidasen2.Font = New System.Drawing.Font("MS UI Gothic", 9.5!)
        Me.LblKamiiidasen2.Location = New System.Drawing.Point(1033, 183)
        Me.LblKamiiidasen2.Name = "LblKamiiidasen2"
        Me.LblKamiiidasen2.Size = New System.Drawing.Size(59, 13)
        Me.LblKamiiidasen2.TabIndex = 313
        Me.LblKamiiidasen2.Text = "上飯田線"
        '
        'LblKamiiidasen1
        '
        Me.LblKamiiidasen1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LblKamiiidasen1.Location = New System.Drawing.Point(1001, 182)
        Me.LblKamiiidasen1.Name = "LblKamiiidasen1"
        Me.LblKamiiidasen1.Size = New System.Drawing.Size(28, 16)
        Me.LblKamiiidasen1.TabIndex = 312
        Me.LblKamiiidasen1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMeikosen2
        '
        Me.LblMeikosen2.AutoSize = True
        Me.LblMeikosen2.Font = New System.Drawing.Font("MS UI Gothic", 9.5!)
        Me.LblMeikosen2.Location = New System.Drawing.Point(1033, 158)
        Me.LblMeikosen2.Name = "LblMeikosen2"
        Me.LblMeikosen2.Size = New System.Drawing.Size(46, 13)
        Me.LblMeikosen2.TabIndex = 311
        Me.LblMeikosen2.Text = "名港線"
        '
        'LblMeikosen1
        '
        Me.LblMeikosen1.BackColor = System.Drawing.Color.Teal
        Me.LblMeikosen1.Location = New System.Drawing.Point(1001, 157)
        Me.LblMeikosen1.Name = "LblMeikosen1"
        Me.LblMeikosen1.Size = New System.Drawing.Size(28, 16)
        Me.LblMeikosen1.TabIndex = 310
        Me.LblMeikosen1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label296
        '
        Me.Label296.AutoSize = True
        Me.Label296.Font = New System.Drawing.Font("MS UI Gothic", 9.5!)
        Me.Label296.Location = New System.Drawing.Point(1033, 133)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(46, 13)
        Me.Label296.TabIndex = 309
        Me.Label296.Text = "桜通線"
        '
        'Label297
        '
        Me.Label297.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label297.Location = New System.Drawing.Point(1001, 132)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(28, 16)
        Me.Label297.TabIndex = 308
        Me.Label297.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.Label50.Location = New System.Drawing.Point(975, 20)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(21, 14)
        Me.Label50.TabIndex = 314
        Me.Label50.Text = "⇒"
        '
        'LblDice3
        '
        Me.LblDice3.BackColor = System.Drawing.Color.White
        Me.LblDice3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblDice3.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold)
        Me.LblDice3.Location = New System.Drawing.Point(1000, 12)
        Me.LblDice3.Name = "LblDice3"
        Me.LblDice3.Size = New System.Drawing.Size(40, 30)
        Me.LblDice3.TabIndex = 315
        Me.LblDice3.Text = "6"
        Me.LblDice3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDice4
        '
        Me.LblDice4.BackColor = System.Drawing.Color.White
        Me.LblDice4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblDice4.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold)
        Me.LblDice4.Location = New System.Drawing.Point(1041, 12)
        Me.LblDice4.Name = "LblDice4"
        Me.LblDice4.Size = New System.Drawing.Size(40, 30)
        Me.LblDice4.TabIndex = 316
        Me.LblDice4.Text = "6"
        Me.LblDice4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(377, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 30)
        Me.Label1.TabIndex = 317
        Me.Label1.Text = "個数"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblPointRed
        '
        Me.LblPointRed.BackColor = System.Drawing.Color.White
        Me.LblPointRed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblPointRed.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold)
        Me.LblPointRed.Location = New System.Drawing.Point(428, 43)
        Me.LblPointRed.Name = "LblPointRed"
        Me.LblPointRed.Size = New System.Drawing.Size(55, 30)
        Me.LblPointRed.TabIndex = 318
        Me.LblPointRed.Text = "0"
        Me.LblPointRed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblPointGreen
        '
        Me.LblPointGreen.BackColor = System.Drawing.Color.White
        Me.LblPointGreen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblPointGreen.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold)
        Me.LblPointGreen.Location = New System.Drawing.Point(484, 43)
        Me.LblPointGreen.Name = "LblPointGreen"
        Me.LblPointGreen.Size = New System.Drawing.Size(55, 30)
        Me.LblPointGreen.TabIndex = 319
        Me.LblPointGreen.Text = "0"
        Me.LblPointGreen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblPointYellow
        '
        Me.LblPointYellow.BackColor = System.Drawing.Color.White
        Me.LblPointYellow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblPointYellow.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold)
        Me.LblPointYellow.Location = New System.Drawing.Point(540, 43)
        Me.LblPointYellow.Name = "LblPointYellow"
        Me.LblPointYellow.Size = New System.Drawing.Size(55, 30)
        Me.LblPointYellow.TabIndex = 320
        Me.LblPointYellow.Text = "0"
        Me.LblPointYellow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblPointBlue
        '
        Me.LblPointBlue.BackColor = System.Drawing.Color.White
        Me.LblPointBlue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblPointBlue.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold)
        Me.LblPointBlue.Location = New System.Drawing.Point(596, 43)
        Me.LblPointBlue.Name = "LblPointBlue"
        Me.LblPointBlue.Size = New System.Drawing.Size(55, 30)
        Me.LblPointBlue.TabIndex = 321
        Me.LblPointBlue.Text = "0"
        Me.LblPointBlue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(735, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(178, 12)
        Me.Label2.TabIndex = 322
        Me.Label2.Text = "Roll 1 ： ２つ振って好きな出目を使う"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(735, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(191, 12)
        Me.Label3.TabIndex = 322
        Me.Label3.Text = "Roll 2 ： １つ振って表か裏の出目を使う"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(735, 91)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(190, 12)
        Me.Label4.TabIndex = 322
        Me.Label4.Text = "Roll 3 ： ２つ振って足し算か引き算する"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(735, 108)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(210, 12)
        Me.Label5.TabIndex = 322
        Me.Label5.Text = "Roll 4 ： １つしか振れないが上書きされない"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(932, 198)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(20, 24)
        Me.Label7.TabIndex = 324
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(785, 170)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(19, 20)
        Me.Label8.TabIndex = 325
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(884, 170)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(19, 20)
        Me.Label9.TabIndex = 326
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(932, 258)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(20, 24)
        Me.Label10.TabIndex = 327
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(13, 229)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(102, 12)
        Me.Label13.TabIndex = 331
        Me.Label13.Text = "キューブが置かれる。"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(13, 210)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(167, 12)
        Me.Label14.TabIndex = 332
        Me.Label14.Text = "いずれか２つの路線のすべての駅に"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(13, 191)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(177, 12)
        Me.Label15.TabIndex = 333
        Me.Label15.Text = "東山線・名城線・鶴舞線・桜通線の"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(13, 172)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(95, 12)
        Me.Label16.TabIndex = 334
        Me.Label16.Text = "◆ゲーム終了条件"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(5, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 19)
        Me.Label6.TabIndex = 340
        Me.Label6.Text = "①個数"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(5, 43)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(60, 19)
        Me.Label11.TabIndex = 345
        Me.Label11.Text = "②終点"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtScoreBlue2
        '
        Me.TxtScoreBlue2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtScoreBlue2.Location = New System.Drawing.Point(181, 43)
        Me.TxtScoreBlue2.MaxLength = 2
        Me.TxtScoreBlue2.Name = "TxtScoreBlue2"
        Me.TxtScoreBlue2.Size = New System.Drawing.Size(40, 19)
        Me.TxtScoreBlue2.TabIndex = 344
        Me.TxtScoreBlue2.Text = "99"
        Me.TxtScoreBlue2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtScoreYellow2
        '
        Me.TxtScoreYellow2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtScoreYellow2.Location = New System.Drawing.Point(142, 43)
        Me.TxtScoreYellow2.MaxLength = 2
        Me.TxtScoreYellow2.Name = "TxtScoreYellow2"
        Me.TxtScoreYellow2.Size = New System.Drawing.Size(40, 19)
        Me.TxtScoreYellow2.TabIndex = 343
        Me.TxtScoreYellow2.Text = "99"
        Me.TxtScoreYellow2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtScoreGreen2
        '
        Me.TxtScoreGreen2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtScoreGreen2.Location = New System.Drawing.Point(103, 43)
        Me.TxtScoreGreen2.MaxLength = 2
        Me.TxtScoreGreen2.Name = "TxtScoreGreen2"
        Me.TxtScoreGreen2.Size = New System.Drawing.Size(40, 19)
        Me.TxtScoreGreen2.TabIndex = 342
        Me.TxtScoreGreen2.Text = "99"
        Me.TxtScoreGreen2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtScoreRed2
        '
        Me.TxtScoreRed2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtScoreRed2.Location = New System.Drawing.Point(64, 43)
        Me.TxtScoreRed2.MaxLength = 2
        Me.TxtScoreRed2.Name = "TxtScoreRed2"
        Me.TxtScoreRed2.Size = New System.Drawing.Size(40, 19)
        Me.TxtScoreRed2.TabIndex = 341
        Me.TxtScoreRed2.Text = "99"
        Me.TxtScoreRed2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(5, 61)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 19)
        Me.Label12.TabIndex = 350
        Me.Label12.Text = "③最長"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtScoreBlue3
        '
        Me.TxtScoreBlue3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtScoreBlue3.Location = New System.Drawing.Point(181, 61)
        Me.TxtScoreBlue3.MaxLength = 2
        Me.TxtScoreBlue3.Name = "TxtScoreBlue3"
        Me.TxtScoreBlue3.Size = New System.Drawing.Size(40, 19)
        Me.TxtScoreBlue3.TabIndex = 349
        Me.TxtScoreBlue3.Text = "99"
        Me.TxtScoreBlue3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtScoreYellow3
        '
        Me.TxtScoreYellow3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtScoreYellow3.Location = New System.Drawing.Point(142, 61)
        Me.TxtScoreYellow3.MaxLength = 2
        Me.TxtScoreYellow3.Name = "TxtScoreYellow3"
        Me.TxtScoreYellow3.Size = New System.Drawing.Size(40, 19)
        Me.TxtScoreYellow3.TabIndex = 348
        Me.TxtScoreYellow3.Text = "99"
        Me.TxtScoreYellow3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtScoreGreen3
        '
        Me.TxtScoreGreen3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtScoreGreen3.Location = New System.Drawing.Point(103, 61)
        Me.TxtScoreGreen3.MaxLength = 2
        Me.TxtScoreGreen3.Name = "TxtScoreGreen3"
        Me.TxtScoreGreen3.Size = New System.Drawing.Size(40, 19)
        Me.TxtScoreGreen3.TabIndex = 347
        Me.TxtScoreGreen3.Text = "99"
        Me.TxtScoreGreen3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtScoreRed3
        '
        Me.TxtScoreRed3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtScoreRed3.Location = New System.Drawing.Point(64, 61)
        Me.TxtScoreRed3.MaxLength = 2
        Me.TxtScoreRed3.Name = "TxtScoreRed3"
        Me.TxtScoreRed3.Size = New System.Drawing.Size(40, 19)
        Me.TxtScoreRed3.TabIndex = 346
        Me.TxtScoreRed3.Text = "99"
        Me.TxtScoreRed3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Location = New System.Drawing.Point(5, 79)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(60, 19)
        Me.Label17.TabIndex = 355
        Me.Label17.Text = "④セット"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtScoreBlue4
        '
        Me.TxtScoreBlue4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtScoreBlue4.Location = New System.Drawing.Point(181, 79)
        Me.TxtScoreBlue4.MaxLength = 2
        Me.TxtScoreBlue4.Name = "TxtScoreBlue4"
        Me.TxtScoreBlue4.Size = New System.Drawing.Size(40, 19)
        Me.TxtScoreBlue4.TabIndex = 354
        Me.TxtScoreBlue4.Text = "99"
        Me.TxtScoreBlue4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtScoreYellow4
        '
        Me.TxtScoreYellow4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtScoreYellow4.Location = New System.Drawing.Point(142, 79)
        Me.TxtScoreYellow4.MaxLength = 2
        Me.TxtScoreYellow4.Name = "TxtScoreYellow4"
        Me.TxtScoreYellow4.Size = New System.Drawing.Size(40, 19)
        Me.TxtScoreYellow4.TabIndex = 353
        Me.TxtScoreYellow4.Text = "99"
        Me.TxtScoreYellow4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtScoreGreen4
        '
        Me.TxtScoreGreen4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtScoreGreen4.Location = New System.Drawing.Point(103, 79)
        Me.TxtScoreGreen4.MaxLength = 2
        Me.TxtScoreGreen4.Name = "TxtScoreGreen4"
        Me.TxtScoreGreen4.Size = New System.Drawing.Size(40, 19)
        Me.TxtScoreGreen4.TabIndex = 352
        Me.TxtScoreGreen4.Text = "99"
        Me.TxtScoreGreen4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtScoreRed4
        '
        Me.TxtScoreRed4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtScoreRed4.Location = New System.Drawing.Point(64, 79)
        Me.TxtScoreRed4.MaxLength = 2
        Me.TxtScoreRed4.Name = "TxtScoreRed4"
        Me.TxtScoreRed4.Size = New System.Drawing.Size(40, 19)
        Me.TxtScoreRed4.TabIndex = 351
        Me.TxtScoreRed4.Text = "99"
        Me.TxtScoreRed4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(5, 97)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(60, 19)
        Me.Label18.TabIndex = 360
        Me.Label18.Text = "⑤終了"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtScoreBlue5
        '
        Me.TxtScoreBlue5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtScoreBlue5.Location = New System.Drawing.Point(181, 97)
        Me.TxtScoreBlue5.MaxLength = 2
        Me.TxtScoreBlue5.Name = "TxtScoreBlue5"
        Me.TxtScoreBlue5.Size = New System.Drawing.Size(40, 19)
        Me.TxtScoreBlue5.TabIndex = 359
        Me.TxtScoreBlue5.Text = "99"
        Me.TxtScoreBlue5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtScoreYellow5
        '
        Me.TxtScoreYellow5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtScoreYellow5.Location = New System.Drawing.Point(142, 97)
        Me.TxtScoreYellow5.MaxLength = 2
        Me.TxtScoreYellow5.Name = "TxtScoreYellow5"
        Me.TxtScoreYellow5.Size = New System.Drawing.Size(40, 19)
        Me.TxtScoreYellow5.TabIndex = 358
        Me.TxtScoreYellow5.Text = "99"
        Me.TxtScoreYellow5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtScoreGreen5
        '
        Me.TxtScoreGreen5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtScoreGreen5.Location = New System.Drawing.Point(103, 97)
        Me.TxtScoreGreen5.MaxLength = 2
        Me.TxtScoreGreen5.Name = "TxtScoreGreen5"
        Me.TxtScoreGreen5.Size = New System.Drawing.Size(40, 19)
        Me.TxtScoreGreen5.TabIndex = 357
        Me.TxtScoreGreen5.Text = "99"
        Me.TxtScoreGreen5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtScoreRed5
        '
        Me.TxtScoreRed5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtScoreRed5.Location = New System.Drawing.Point(64, 97)
        Me.TxtScoreRed5.MaxLength = 2
        Me.TxtScoreRed5.Name = "TxtScoreRed5"
        Me.TxtScoreRed5.Size = New System.Drawing.Size(40, 19)
        Me.TxtScoreRed5.TabIndex = 356
        Me.TxtScoreRed5.Text = "99"
        Me.TxtScoreRed5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Location = New System.Drawing.Point(5, 115)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(60, 19)
        Me.Label19.TabIndex = 361
        Me.Label19.Text = "合計"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblScoreRed
        '
        Me.LblScoreRed.BackColor = System.Drawing.Color.Azure
        Me.LblScoreRed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblScoreRed.Location = New System.Drawing.Point(64, 115)
        Me.LblScoreRed.Name = "LblScoreRed"
        Me.LblScoreRed.Size = New System.Drawing.Size(40, 19)
        Me.LblScoreRed.TabIndex = 362
        Me.LblScoreRed.Text = "00"
        Me.LblScoreRed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblScoreGreen
        '
        Me.LblScoreGreen.BackColor = System.Drawing.Color.Azure
        Me.LblScoreGreen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblScoreGreen.Location = New System.Drawing.Point(103, 115)
        Me.LblScoreGreen.Name = "LblScoreGreen"
        Me.LblScoreGreen.Size = New System.Drawing.Size(40, 19)
        Me.LblScoreGreen.TabIndex = 363
        Me.LblScoreGreen.Text = "00"
        Me.LblScoreGreen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblScoreBlue
        '
        Me.LblScoreBlue.BackColor = System.Drawing.Color.Azure
        Me.LblScoreBlue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblScoreBlue.Location = New System.Drawing.Point(181, 115)
        Me.LblScoreBlue.Name = "LblScoreBlue"
        Me.LblScoreBlue.Size = New System.Drawing.Size(40, 19)
        Me.LblScoreBlue.TabIndex = 365
        Me.LblScoreBlue.Text = "00"
        Me.LblScoreBlue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblScoreYellow
        '
        Me.LblScoreYellow.BackColor = System.Drawing.Color.Azure
        Me.LblScoreYellow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblScoreYellow.Location = New System.Drawing.Point(142, 115)
        Me.LblScoreYellow.Name = "LblScoreYellow"
        Me.LblScoreYellow.Size = New System.Drawing.Size(40, 19)
        Me.LblScoreYellow.TabIndex = 364
        Me.LblScoreYellow.Text = "00"
        Me.LblScoreYellow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblBlue
        '
        Me.LblBlue.BackColor = System.Drawing.Color.Blue
        Me.LblBlue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblBlue.Location = New System.Drawing.Point(181, 7)
        Me.LblBlue.Name = "LblBlue"
        Me.LblBlue.Size = New System.Drawing.Size(40, 19)
        Me.LblBlue.TabIndex = 369
        Me.LblBlue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblYellow
        '
        Me.LblYellow.BackColor = System.Drawing.Color.Gold
        Me.LblYellow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblYellow.Location = New System.Drawing.Point(142, 7)
        Me.LblYellow.Name = "LblYellow"
        Me.LblYellow.Size = New System.Drawing.Size(40, 19)
        Me.LblYellow.TabIndex = 368
        Me.LblYellow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblGreen
        '
        Me.LblGreen.BackColor = System.Drawing.Color.Green
        Me.LblGreen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblGreen.Location = New System.Drawing.Point(103, 7)
        Me.LblGreen.Name = "LblGreen"
        Me.LblGreen.Size = New System.Drawing.Size(40, 19)
        Me.LblGreen.TabIndex = 367
        Me.LblGreen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblRed
        '
        Me.LblRed.BackColor = System.Drawing.Color.Red
        Me.LblRed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblRed.Location = New System.Drawing.Point(64, 7)
        Me.LblRed.Name = "LblRed"
        Me.LblRed.Size = New System.Drawing.Size(40, 19)
        Me.LblRed.TabIndex = 366
        Me.LblRed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelScore
        '
        Me.PanelScore.Controls.Add(Me.BtnClear)
        Me.PanelScore.Controls.Add(Me.BtnTotal)
        Me.PanelScore.Controls.Add(Me.LblBlue)
        Me.PanelScore.Controls.Add(Me.TxtScoreRed1)
        Me.PanelScore.Controls.Add(Me.LblYellow)
        Me.PanelScore.Controls.Add(Me.TxtScoreGreen1)
        Me.PanelScore.Controls.Add(Me.LblGreen)
        Me.PanelScore.Controls.Add(Me.TxtScoreYellow1)
        Me.PanelScore.Controls.Add(Me.LblRed)
        Me.PanelScore.Controls.Add(Me.TxtScoreBlue1)
        Me.PanelScore.Controls.Add(Me.LblScoreBlue)
        Me.PanelScore.Controls.Add(Me.Label6)
        Me.PanelScore.Controls.Add(Me.LblScoreYellow)
        Me.PanelScore.Controls.Add(Me.TxtScoreRed2)
        Me.PanelScore.Controls.Add(Me.LblScoreGreen)
        Me.PanelScore.Controls.Add(Me.TxtScoreGreen2)
        Me.PanelScore.Controls.Add(Me.LblScoreRed)
        Me.PanelScore.Controls.Add(Me.TxtScoreYellow2)
        Me.PanelScore.Controls.Add(Me.Label19)
        Me.PanelScore.Controls.Add(Me.TxtScoreBlue2)
        Me.PanelScore.Controls.Add(Me.Label18)
        Me.PanelScore.Controls.Add(Me.Label11)
        Me.PanelScore.Controls.Add(Me.TxtScoreBlue5)
        Me.PanelScore.Controls.Add(Me.TxtScoreRed3)
        Me.PanelScore.Controls.Add(Me.TxtScoreYellow5)
        Me.PanelScore.Controls.Add(Me.TxtScoreGreen3)
        Me.PanelScore.Controls.Add(Me.TxtScoreGreen5)
        Me.PanelScore.Controls.Add(Me.TxtScoreYellow3)
        Me.PanelScore.Controls.Add(Me.TxtScoreRed5)
        Me.PanelScore.Controls.Add(Me.TxtScoreBlue3)
        Me.PanelScore.Controls.Add(Me.Label17)
        Me.PanelScore.Controls.Add(Me.Label12)
        Me.PanelScore.Controls.Add(Me.TxtScoreBlue4)
        Me.PanelScore.Controls.Add(Me.TxtScoreRed4)
        Me.PanelScore.Controls.Add(Me.TxtScoreYellow4)
        Me.PanelScore.Controls.Add(Me.TxtScoreGreen4)
        Me.PanelScore.Location = New System.Drawing.Point(698, 574)
        Me.PanelScore.Name = "PanelScore"
        Me.PanelScore.Size = New System.Drawing.Size(227, 170)
        Me.PanelScore.TabIndex = 370
        '
        'BtnClear
        '
        Me.BtnClear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BtnClear.Location = New System.Drawing.Point(172, 137)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(50, 27)
        Me.BtnClear.TabIndex = 372
        Me.BtnClear.Text = "クリア"
        Me.BtnClear.UseVisualStyleBackColor = False
        '
        'BtnTotal
        '
        Me.BtnTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BtnTotal.Location = New System.Drawing.Point(121, 137)
        Me.BtnTotal.Name = "BtnTotal"
        Me.BtnTotal.Size = New System.Drawing.Size(50, 27)
        Me.BtnTotal.TabIndex = 371
        Me.BtnTotal.Text = "合計"
        Me.BtnTotal.UseVisualStyleBackColor = False
        '
        'TxtScoreRed1
        '
        Me.TxtScoreRed1.BackColor = System.Drawing.Color.Azure
        Me.TxtScoreRed1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtScoreRed1.Location = New System.Drawing.Point(64, 25)
        Me.TxtScoreRed1.MaxLength = 2
        Me.TxtScoreRed1.Name = "TxtScoreRed1"
        Me.TxtScoreRed1.Size = New System.Drawing.Size(40, 19)
        Me.TxtScoreRed1.TabIndex = 335
        Me.TxtScoreRed1.Text = "99"
        Me.TxtScoreRed1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtScoreGreen1
        '
        Me.TxtScoreGreen1.BackColor = System.Drawing.Color.Azure
        Me.TxtScoreGreen1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtScoreGreen1.Location = New System.Drawing.Point(103, 25)
        Me.TxtScoreGreen1.MaxLength = 2
        Me.TxtScoreGreen1.Name = "TxtScoreGreen1"
        Me.TxtScoreGreen1.Size = New System.Drawing.Size(40, 19)
        Me.TxtScoreGreen1.TabIndex = 336
        Me.TxtScoreGreen1.Text = "99"
        Me.TxtScoreGreen1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtScoreYellow1
        '
        Me.TxtScoreYellow1.BackColor = System.Drawing.Color.Azure
        Me.TxtScoreYellow1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtScoreYellow1.Location = New System.Drawing.Point(142, 25)
        Me.TxtScoreYellow1.MaxLength = 2
        Me.TxtScoreYellow1.Name = "TxtScoreYellow1"
        Me.TxtScoreYellow1.Size = New System.Drawing.Size(40, 19)
        Me.TxtScoreYellow1.TabIndex = 337
        Me.TxtScoreYellow1.Text = "99"
        Me.TxtScoreYellow1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtScoreBlue1
        '
        Me.TxtScoreBlue1.BackColor = System.Drawing.Color.Azure
        Me.TxtScoreBlue1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtScoreBlue1.Location = New System.Drawing.Point(181, 25)
        Me.TxtScoreBlue1.MaxLength = 2
        Me.TxtScoreBlue1.Name = "TxtScoreBlue1"
        Me.TxtScoreBlue1.Size = New System.Drawing.Size(40, 19)
        Me.TxtScoreBlue1.TabIndex = 338
        Me.TxtScoreBlue1.Text = "99"
        Me.TxtScoreBlue1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnScore
        '
        Me.BtnScore.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnScore.Font = New System.Drawing.Font("MS UI Gothic", 9.5!)
        Me.BtnScore.Location = New System.Drawing.Point(1101, 818)
        Me.BtnScore.Name = "BtnScore"
        Me.BtnScore.Size = New System.Drawing.Size(80, 40)
        Me.BtnScore.TabIndex = 371
        Me.BtnScore.Text = "手書スコア" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ONにする"
        Me.BtnScore.UseVisualStyleBackColor = False
        '
        'PicIruka
        '
        Me.PicIruka.Image = CType(resources.GetObject("PicIruka.Image"), System.Drawing.Image)
        Me.PicIruka.Location = New System.Drawing.Point(200, 786)
        Me.PicIruka.Name = "PicIruka"
        Me.PicIruka.Size = New System.Drawing.Size(72, 72)
        Me.PicIruka.TabIndex = 372
        Me.PicIruka.TabStop = False
        '
        'PicSakura
        '
        Me.PicSakura.Image = CType(resources.GetObject("PicSakura.Image"), System.Drawing.Image)
        Me.PicSakura.Location = New System.Drawing.Point(497, 438)
        Me.PicSakura.Name = "PicSakura"
        Me.PicSakura.Size = New System.Drawing.Size(72, 72)
        Me.PicSakura.TabIndex = 373
        Me.PicSakura.TabStop = False
        '
        'PicCastle
        '
        Me.PicCastle.Image = CType(resources.GetObject("PicCastle.Image"), System.Drawing.Image)
        Me.PicCastle.Location = New System.Drawing.Point(398, 204)
        Me.PicCastle.Name = "PicCastle"
        Me.PicCastle.Size = New System.Drawing.Size(72, 72)
        Me.PicCastle.TabIndex = 374
        Me.PicCastle.TabStop = False
        '
        'PicJingu
        '
        Me.PicJingu.Image = CType(resources.GetObject("PicJingu.Image"), System.Drawing.Image)
        Me.PicJingu.Location = New System.Drawing.Point(398, 666)
        Me.PicJingu.Name = "PicJingu"
        Me.PicJingu.Size = New System.Drawing.Size(72, 72)
        Me.PicJingu.TabIndex = 375
        Me.PicJingu.TabStop = False
        '
        'PicDome
        '
        Me.PicDome.Image = CType(resources.GetObject("PicDome.Image"), System.Drawing.Image)
        Me.PicDome.Location = New System.Drawing.Point(812, 202)
        Me.PicDome.Name = "PicDome"
        Me.PicDome.Size = New System.Drawing.Size(72, 72)
        Me.PicDome.TabIndex = 376
        Me.PicDome.TabStop = False
        '
        'PicKoala
        '
        Me.PicKoala.Image = CType(resources.GetObject("PicKoala.Image"), System.Drawing.Image)
        Me.PicKoala.Location = New System.Drawing.Point(1002, 381)
        Me.PicKoala.Name = "PicKoala"
        Me.PicKoala.Size = New System.Drawing.Size(72, 72)
        Me.PicKoala.TabIndex = 377
        Me.PicKoala.TabStop = False
        '
        'PicIruka2
        '
        Me.PicIruka2.Image = CType(resources.GetObject("PicIruka2.Image"), System.Drawing.Image)
        Me.PicIruka2.Location = New System.Drawing.Point(111, 679)
        Me.PicIruka2.Name = "PicIruka2"
        Me.PicIruka2.Size = New System.Drawing.Size(179, 179)
        Me.PicIruka2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicIruka2.TabIndex = 378
        Me.PicIruka2.TabStop = False
        '
        'ChkVariant1
        '
        Me.ChkVariant1.AutoSize = True
        Me.ChkVariant1.Font = New System.Drawing.Font("MS UI Gothic", 9.5!)
        Me.ChkVariant1.Location = New System.Drawing.Point(377, 83)
        Me.ChkVariant1.Name = "ChkVariant1"
        Me.ChkVariant1.Size = New System.Drawing.Size(151, 17)
        Me.ChkVariant1.TabIndex = 379
        Me.ChkVariant1.Text = "ヴァリアント 『別世界線』"
        Me.ChkVariant1.UseVisualStyleBackColor = True
        '
        'ChkVariant2
        '
        Me.ChkVariant2.AutoSize = True
        Me.ChkVariant2.Font = New System.Drawing.Font("MS UI Gothic", 9.5!)
        Me.ChkVariant2.Location = New System.Drawing.Point(377, 107)
        Me.ChkVariant2.Name = "ChkVariant2"
        Me.ChkVariant2.Size = New System.Drawing.Size(175, 17)
        Me.ChkVariant2.TabIndex = 380
        Me.ChkVariant2.Text = "ヴァリアント 『ストーカー禁止』"
        Me.ChkVariant2.UseVisualStyleBackColor = True
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1199, 876)
        Me.Controls.Add(Me.ChkVariant2)
        Me.Controls.Add(Me.ChkVariant1)
        Me.Controls.Add(Me.PicIruka2)
        Me.Controls.Add(Me.PicKoala)
        Me.Controls.Add(Me.PicDome)
        Me.Controls.Add(Me.PicJingu)
        Me.Controls.Add(Me.PicCastle)
        Me.Controls.Add(Me.PicSakura)
        Me.Controls.Add(Me.PicIruka)
        Me.Controls.Add(Me.BtnScore)
        Me.Controls.Add(Me.PanelScore)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LblPointBlue)
        Me.Controls.Add(Me.LblPointYellow)
        Me.Controls.Add(Me.LblPointGreen)
        Me.Controls.Add(Me.LblPointRed)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblDice4)
        Me.Controls.Add(Me.LblDice3)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.LblKamiiidasen2)
        Me.Controls.Add(Me.LblKamiiidasen1)
        Me.Controls.Add(Me.LblMeikosen2)
        Me.Controls.Add(Me.LblMeikosen1)
        Me.Controls.Add(Me.Label296)
        Me.Controls.Add(Me.Label297)
        Me.Controls.Add(Me.Label290)
        Me.Controls.Add(Me.Label291)
        Me.Controls.Add(Me.Label288)
        Me.Controls.Add(Me.Label289)
        Me.Controls.Add(Me.Label287)
        Me.Controls.Add(Me.Label286)
        Me.Controls.Add(Me.LblSenroMK07)
        Me.Controls.Add(Me.LblSenroMK06)
        Me.Controls.Add(Me.LblSenroMK05)
        Me.Controls.Add(Me.LblSenroMK04)
        Me.Controls.Add(Me.LblSenroMK02)
        Me.Controls.Add(Me.LblSenroMK03)
        Me.Controls.Add(Me.Label275)
        Me.Controls.Add(Me.Label276)
        Me.Controls.Add(Me.Label277)
        Me.Controls.Add(Me.Label278)
        Me.Controls.Add(Me.Label279)
        Me.Controls.Add(Me.Label270)
        Me.Controls.Add(Me.Label271)
        Me.Controls.Add(Me.Label272)
        Me.Controls.Add(Me.Label273)
        Me.Controls.Add(Me.Label262)
        Me.Controls.Add(Me.Label263)
        Me.Controls.Add(Me.Label266)
        Me.Controls.Add(Me.Label267)
        Me.Controls.Add(Me.Label268)
        Me.Controls.Add(Me.Label258)
        Me.Controls.Add(Me.Label259)
        Me.Controls.Add(Me.Label260)
        Me.Controls.Add(Me.Label261)
        Me.Controls.Add(Me.Label252)
        Me.Controls.Add(Me.Label253)
        Me.Controls.Add(Me.Label254)
        Me.Controls.Add(Me.Label255)
        Me.Controls.Add(Me.Label256)
        Me.Controls.Add(Me.Label257)
        Me.Controls.Add(Me.LblSenroKD01)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.Label250)
        Me.Controls.Add(Me.Label245)
        Me.Controls.Add(Me.Label246)
        Me.Controls.Add(Me.Label247)
        Me.Controls.Add(Me.Label248)
        Me.Controls.Add(Me.Label249)
        Me.Controls.Add(Me.Label244)
        Me.Controls.Add(Me.Label242)
        Me.Controls.Add(Me.Label243)
        Me.Controls.Add(Me.Label241)
        Me.Controls.Add(Me.Label238)
        Me.Controls.Add(Me.Label239)
        Me.Controls.Add(Me.Label240)
        Me.Controls.Add(Me.Label234)
        Me.Controls.Add(Me.Label235)
        Me.Controls.Add(Me.Label236)
        Me.Controls.Add(Me.Label237)
        Me.Controls.Add(Me.Label232)
        Me.Controls.Add(Me.Label233)
        Me.Controls.Add(Me.Label229)
        Me.Controls.Add(Me.Label230)
        Me.Controls.Add(Me.Label231)
        Me.Controls.Add(Me.Label225)
        Me.Controls.Add(Me.Label226)
        Me.Controls.Add(Me.Label227)
        Me.Controls.Add(Me.Label228)
        Me.Controls.Add(Me.Label221)
        Me.Controls.Add(Me.Label222)
        Me.Controls.Add(Me.Label223)
        Me.Controls.Add(Me.Label224)
        Me.Controls.Add(Me.Label217)
        Me.Controls.Add(Me.Label218)
        Me.Controls.Add(Me.Label219)
        Me.Controls.Add(Me.Label220)
        Me.Controls.Add(Me.Label216)
        Me.Controls.Add(Me.Label211)
        Me.Controls.Add(Me.Label212)
        Me.Controls.Add(Me.Label213)
        Me.Controls.Add(Me.Label214)
        Me.Controls.Add(Me.Label215)
        Me.Controls.Add(Me.Label209)
        Me.Controls.Add(Me.Label210)
        Me.Controls.Add(Me.Label208)
        Me.Controls.Add(Me.Label205)
        Me.Controls.Add(Me.Label206)
        Me.Controls.Add(Me.Label207)
        Me.Controls.Add(Me.Label204)
        Me.Controls.Add(Me.Label202)
        Me.Controls.Add(Me.Label203)
        Me.Controls.Add(Me.Label200)
        Me.Controls.Add(Me.Label201)
        Me.Controls.Add(Me.Label199)
        Me.Controls.Add(Me.Label198)
        Me.Controls.Add(Me.Label197)
        Me.Controls.Add(Me.Label196)
        Me.Controls.Add(Me.Label195)
        Me.Controls.Add(Me.Label194)
        Me.Controls.Add(Me.Label193)
        Me.Controls.Add(Me.Label192)
        Me.Controls.Add(Me.Label191)
        Me.Controls.Add(Me.LblEkiSD07)
        Me.Controls.Add(Me.LblEkiTM10)
        Me.Controls.Add(Me.LblEkiTM11)
        Me.Controls.Add(Me.LblEkiMJ18)
        Me.Controls.Add(Me.LblEkiMJ19)
        Me.Controls.Add(Me.LblEkiMJ21)
        Me.Controls.Add(Me.LblEkiMJ22)
        Me.Controls.Add(Me.LblEkiTM17)
        Me.Controls.Add(Me.LblEkiTM16)
        Me.Controls.Add(Me.LblEkiTM14)
        Me.Controls.Add(Me.LblEkiMJ20)
        Me.Controls.Add(Me.LblEkiTM13)
        Me.Controls.Add(Me.LblEkiTM18)
        Me.Controls.Add(Me.LblEkiTM19)
        Me.Controls.Add(Me.LblEkiTM20)
        Me.Controls.Add(Me.LblEkiSD21)
        Me.Controls.Add(Me.LblEkiSD20)
        Me.Controls.Add(Me.LblEkiSD19)
        Me.Controls.Add(Me.LblEkiSD17)
        Me.Controls.Add(Me.LblEkiSD18)
        Me.Controls.Add(Me.LblEkiSD16)
        Me.Controls.Add(Me.LblEkiMJ25)
        Me.Controls.Add(Me.LblEkiMJ24)
        Me.Controls.Add(Me.LblEkiMJ28)
        Me.Controls.Add(Me.LblEkiMJ27)
        Me.Controls.Add(Me.LblEkiMJ26)
        Me.Controls.Add(Me.LblEkiSD13)
        Me.Controls.Add(Me.LblEkiMJ23)
        Me.Controls.Add(Me.LblEkiSD15)
        Me.Controls.Add(Me.LblEkiTM12)
        Me.Controls.Add(Me.LblEkiSD11)
        Me.Controls.Add(Me.LblEkiSD12)
        Me.Controls.Add(Me.LblEkiSD09)
        Me.Controls.Add(Me.LblEkiSD06)
        Me.Controls.Add(Me.LblEkiMJ15)
        Me.Controls.Add(Me.LblEkiMJ16)
        Me.Controls.Add(Me.LblEkiHY22)
        Me.Controls.Add(Me.LblEkiHY21)
        Me.Controls.Add(Me.LblEkiHY20)
        Me.Controls.Add(Me.LblEkiHY19)
        Me.Controls.Add(Me.LblEkiMJ14)
        Me.Controls.Add(Me.LblEkiMJ13)
        Me.Controls.Add(Me.LblEkiMJ12)
        Me.Controls.Add(Me.LblEkiHeiandori)
        Me.Controls.Add(Me.LblEkiMJ10)
        Me.Controls.Add(Me.LblEkiMJ09)
        Me.Controls.Add(Me.LblEkiKD01)
        Me.Controls.Add(Me.LblEkiMJ06)
        Me.Controls.Add(Me.LblEkiHY10)
        Me.Controls.Add(Me.LblEkiMJ04)
        Me.Controls.Add(Me.LblEkiHY09)
        Me.Controls.Add(Me.LblEkiTM08)
        Me.Controls.Add(Me.LblEkiMJ03)
        Me.Controls.Add(Me.LblEkiMJ02)
        Me.Controls.Add(Me.LblEkiKanayama)
        Me.Controls.Add(Me.LblEkiMK02)
        Me.Controls.Add(Me.LblEkiMK03)
        Me.Controls.Add(Me.LblEkiMK04)
        Me.Controls.Add(Me.LblEkiMK06)
        Me.Controls.Add(Me.LblEkiSD03)
        Me.Controls.Add(Me.LblEkiTM06)
        Me.Controls.Add(Me.LblEkiTM05)
        Me.Controls.Add(Me.LblEkiTM04)
        Me.Controls.Add(Me.LblDice2)
        Me.Controls.Add(Me.LblDice1)
        Me.Controls.Add(Me.BtnRoll4)
        Me.Controls.Add(Me.BtnRoll3)
        Me.Controls.Add(Me.BtnRoll2)
        Me.Controls.Add(Me.BtnRoll1)
        Me.Controls.Add(Me.RdoBlue)
        Me.Controls.Add(Me.RdoYellow)
        Me.Controls.Add(Me.RdoGreen)
        Me.Controls.Add(Me.RdoRed)
        Me.Controls.Add(Me.LblTeban)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.LblEkiHY18)
        Me.Controls.Add(Me.LblEkiHY17)
        Me.Controls.Add(Me.LblEkiHY16)
        Me.Controls.Add(Me.LblEkiHY15)
        Me.Controls.Add(Me.LblEkiHY14)
        Me.Controls.Add(Me.LblEkiHY13)
        Me.Controls.Add(Me.LblEkiHY12)
        Me.Controls.Add(Me.LblEkiHY11)
        Me.Controls.Add(Me.LblEkiMJ07)
        Me.Controls.Add(Me.LblEkiTM03)
        Me.Controls.Add(Me.LblEkiTM02)
        Me.Controls.Add(Me.LblEkiMK05)
        Me.Controls.Add(Me.LblEkiMK07)
        Me.Controls.Add(Me.LblEkiHY01)
        Me.Controls.Add(Me.LblEkiHY02)
        Me.Controls.Add(Me.LblEkiHY03)
        Me.Controls.Add(Me.LblEkiHY04)
        Me.Controls.Add(Me.LblEkiHY05)
        Me.Controls.Add(Me.LblEkiHY06)
        Me.Controls.Add(Me.LblEkiHY07)
        Me.Controls.Add(Me.LblEkiSD01)
        Me.Controls.Add(Me.LblEkiHY08)
        Me.Controls.Add(Me.LblEkiMJ08)
        Me.Controls.Add(Me.LblPlayersPawn)
        Me.Controls.Add(Me.LblEkiTM01)
        Me.Controls.Add(Me.Btn3Players)
        Me.Controls.Add(Me.Btn4Players)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "FrmMain"
        Me.Text = "涼夏の地下鉄駅めぐり v1.00"
        Me.PanelScore.ResumeLayout(False)
        Me.PanelScore.PerformLayout()
        CType(Me.PicIruka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSakura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCastle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicJingu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicKoala, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicIruka2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Btn4Players As System.Windows.Forms.Button
    Friend WithEvents Btn3Players As System.Windows.Forms.Button
    Friend WithEvents LblEkiTM01 As System.Windows.Forms.Label
    Friend WithEvents LblPlayersPawn As System.Windows.Forms.Label
    Friend WithEvents LblEkiMJ08 As System.Windows.Forms.Label
    Friend WithEvents LblEkiHY08 As System.Windows.Forms.Label
    Friend WithEvents LblEkiSD01 As System.Windows.Forms.Label
    Friend WithEvents LblEkiHY07 As System.Windows.Forms.Label
    Friend WithEvents LblEkiHY06 As System.Windows.Forms.Label
    Friend WithEvents LblEkiHY05 As System.Windows.Forms.Label
    Friend WithEvents LblEkiHY04 As System.Windows.Forms.Label
    Friend WithEvents LblEkiHY03 As System.Windows.Forms.Label
    Friend WithEvents LblEkiHY02 As System.Windows.Forms.Label
    Friend WithEvents LblEkiHY01 As System.Windows.Forms.Label
    Friend WithEvents LblEkiMK07 As System.Windows.Forms.Label
    Friend WithEvents LblEkiMK05 As System.Windows.Forms.Label
    Friend WithEvents LblEkiTM02 As System.Windows.Forms.Label
    Friend WithEvents LblEkiTM03 As System.Windows.Forms.Label
    Friend WithEvents LblEkiHY12 As System.Windows.Forms.Label
    Friend WithEvents LblEkiHY11 As System.Windows.Forms.Label
    Friend WithEvents LblEkiMJ07 As System.Windows.Forms.Label
    Friend WithEvents LblEkiHY15 As System.Windows.Forms.Label
    Friend WithEvents LblEkiHY14 As System.Windows.Forms.Label
    Friend WithEvents LblEkiHY13 As System.Windows.Forms.Label
    Friend WithEvents LblEkiHY18 As System.Windows.Forms.Label
    Friend WithEvents LblEkiHY17 As System.Windows.Forms.Label
    Friend WithEvents LblEkiHY16 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents LblTeban As System.Windows.Forms.Label
    Friend WithEvents RdoRed As System.Windows.Forms.RadioButton
    Friend WithEvents RdoGreen As System.Windows.Forms.RadioButton
    Friend WithEvents RdoYellow As System.Windows.Forms.RadioButton
    Friend WithEvents RdoBlue As System.Windows.Forms.RadioButton
    Friend WithEvents BtnRoll1 As System.Windows.Forms.Button
    Friend WithEvents BtnRoll2 As System.Windows.Forms.Button
    Friend WithEvents BtnRoll3 As System.Windows.Forms.Button
    Friend WithEvents BtnRoll4 As System.Windows.Forms.Button
    Friend WithEvents LblDice1 As System.Windows.Forms.Label
    Friend WithEvents LblDice2 As System.Windows.Forms.Label
    Friend WithEvents LblEkiTM04 As System.Windows.Forms.Label
    Friend WithEvents LblEkiTM05 As System.Windows.Forms.Label
    Friend WithEvents LblEkiTM06 As System.Windows.Forms.Label
    Friend WithEvents LblEkiSD03 As System.Windows.Forms.Label
    Friend WithEvents LblEkiMK06 As System.Windows.Forms.Label
    Friend WithEvents LblEkiMK04 As System.Windows.Forms.Label
    Friend WithEvents LblEkiMK03 As System.Windows.Forms.Label
    Friend WithEvents LblEkiMK02 As System.Windows.Forms.Label
    Friend WithEvents LblEkiKanayama As System.Windows.Forms.Label
    Friend WithEvents LblEkiMJ02 As System.Windows.Forms.Label
    Friend WithEvents LblEkiMJ03 As System.Windows.Forms.Label
    Friend WithEvents LblEkiTM08 As System.Windows.Forms.Label
    Friend WithEvents LblEkiHY09 As System.Windows.Forms.Label
    Friend WithEvents LblEkiMJ04 As System.Windows.Forms.Label
    Friend WithEvents LblEkiHY10 As System.Windows.Forms.Label
    Friend WithEvents LblEkiMJ06 As System.Windows.Forms.Label
    Friend WithEvents LblEkiKD01 As System.Windows.Forms.Label
    Friend WithEvents LblEkiMJ14 As System.Windows.Forms.Label
    Friend WithEvents LblEkiMJ13 As System.Windows.Forms.Label
    Friend WithEvents LblEkiMJ12 As System.Windows.Forms.Label
    Friend WithEvents LblEkiHeiandori As System.Windows.Forms.Label
    Friend WithEvents LblEkiMJ10 As System.Windows.Forms.Label
    Friend WithEvents LblEkiMJ09 As System.Windows.Forms.Label
    Friend WithEvents LblEkiHY22 As System.Windows.Forms.Label
    Friend WithEvents LblEkiHY21 As System.Windows.Forms.Label
    Friend WithEvents LblEkiHY20 As System.Windows.Forms.Label
    Friend WithEvents LblEkiHY19 As System.Windows.Forms.Label
    Friend WithEvents LblEkiMJ15 As System.Windows.Forms.Label
    Friend WithEvents LblEkiMJ16 As System.Windows.Forms.Label
    Friend WithEvents LblEkiSD06 As System.Windows.Forms.Label
    Friend WithEvents LblEkiSD09 As System.Windows.Forms.Label
    Friend WithEvents LblEkiTM12 As System.Windows.Forms.Label
    Friend WithEvents LblEkiSD11 As System.Windows.Forms.Label
    Friend WithEvents LblEkiSD12 As System.Windows.Forms.Label
    Friend WithEvents LblEkiSD13 As System.Windows.Forms.Label
    Friend WithEvents LblEkiMJ23 As System.Windows.Forms.Label
    Friend WithEvents LblEkiSD15 As System.Windows.Forms.Label
    Friend WithEvents LblEkiMJ28 As System.Windows.Forms.Label
    Friend WithEvents LblEkiMJ27 As System.Windows.Forms.Label
    Friend WithEvents LblEkiMJ26 As System.Windows.Forms.Label
    Friend WithEvents LblEkiMJ25 As System.Windows.Forms.Label
    Friend WithEvents LblEkiMJ24 As System.Windows.Forms.Label
    Friend WithEvents LblEkiSD17 As System.Windows.Forms.Label
    Friend WithEvents LblEkiSD18 As System.Windows.Forms.Label
    Friend WithEvents LblEkiSD16 As System.Windows.Forms.Label
    Friend WithEvents LblEkiSD21 As System.Windows.Forms.Label
    Friend WithEvents LblEkiSD20 As System.Windows.Forms.Label
    Friend WithEvents LblEkiSD19 As System.Windows.Forms.Label
    Friend WithEvents LblEkiTM18 As System.Windows.Forms.Label
    Friend WithEvents LblEkiTM19 As System.Windows.Forms.Label
    Friend WithEvents LblEkiTM20 As System.Windows.Forms.Label
    Friend WithEvents LblEkiTM16 As System.Windows.Forms.Label
    Friend WithEvents LblEkiTM14 As System.Windows.Forms.Label
    Friend WithEvents LblEkiMJ20 As System.Windows.Forms.Label
    Friend WithEvents LblEkiTM13 As System.Windows.Forms.Label
    Friend WithEvents LblEkiTM17 As System.Windows.Forms.Label
    Friend WithEvents LblEkiMJ21 As System.Windows.Forms.Label
    Friend WithEvents LblEkiMJ22 As System.Windows.Forms.Label
    Friend WithEvents LblEkiMJ18 As System.Windows.Forms.Label
    Friend WithEvents LblEkiMJ19 As System.Windows.Forms.Label
    Friend WithEvents LblEkiTM10 As System.Windows.Forms.Label
    Friend WithEvents LblEkiTM11 As System.Windows.Forms.Label
    Friend WithEvents LblEkiSD07 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents LblSenroKD01 As System.Windows.Forms.Label
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents Label255 As System.Windows.Forms.Label
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents Label258 As System.Windows.Forms.Label
    Friend WithEvents Label259 As System.Windows.Forms.Label
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents Label262 As System.Windows.Forms.Label
    Friend WithEvents Label263 As System.Windows.Forms.Label
    Friend WithEvents Label266 As System.Windows.Forms.Label
    Friend WithEvents Label267 As System.Windows.Forms.Label
    Friend WithEvents Label268 As System.Windows.Forms.Label
    Friend WithEvents Label270 As System.Windows.Forms.Label
    Friend WithEvents Label271 As System.Windows.Forms.Label
    Friend WithEvents Label272 As System.Windows.Forms.Label
    Friend WithEvents Label273 As System.Windows.Forms.Label
    Friend WithEvents Label275 As System.Windows.Forms.Label
    Friend WithEvents Label276 As System.Windows.Forms.Label
    Friend WithEvents Label277 As System.Windows.Forms.Label
    Friend WithEvents Label278 As System.Windows.Forms.Label
    Friend WithEvents Label279 As System.Windows.Forms.Label
    Friend WithEvents LblSenroMK02 As System.Windows.Forms.Label
    Friend WithEvents LblSenroMK03 As System.Windows.Forms.Label
    Friend WithEvents LblSenroMK07 As System.Windows.Forms.Label
    Friend WithEvents LblSenroMK06 As System.Windows.Forms.Label
    Friend WithEvents LblSenroMK05 As System.Windows.Forms.Label
    Friend WithEvents LblSenroMK04 As System.Windows.Forms.Label
    Friend WithEvents Label286 As System.Windows.Forms.Label
    Friend WithEvents Label287 As System.Windows.Forms.Label
    Friend WithEvents Label288 As System.Windows.Forms.Label
    Friend WithEvents Label289 As System.Windows.Forms.Label
    Friend WithEvents Label290 As System.Windows.Forms.Label
    Friend WithEvents Label291 As System.Windows.Forms.Label
    Friend WithEvents LblKamiiidasen2 As System.Windows.Forms.Label
    Friend WithEvents LblKamiiidasen1 As System.Windows.Forms.Label
    Friend WithEvents LblMeikosen2 As System.Windows.Forms.Label
    Friend WithEvents LblMeikosen1 As System.Windows.Forms.Label
    Friend WithEvents Label296 As System.Windows.Forms.Label
    Friend WithEvents Label297 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents LblDice3 As System.Windows.Forms.Label
    Friend WithEvents LblDice4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblPointRed As System.Windows.Forms.Label
    Friend WithEvents LblPointGreen As System.Windows.Forms.Label
    Friend WithEvents LblPointYellow As System.Windows.Forms.Label
    Friend WithEvents LblPointBlue As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TxtScoreBlue2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtScoreYellow2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtScoreGreen2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtScoreRed2 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TxtScoreBlue3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtScoreYellow3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtScoreGreen3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtScoreRed3 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TxtScoreBlue4 As System.Windows.Forms.TextBox
    Friend WithEvents TxtScoreYellow4 As System.Windows.Forms.TextBox
    Friend WithEvents TxtScoreGreen4 As System.Windows.Forms.TextBox
    Friend WithEvents TxtScoreRed4 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TxtScoreBlue5 As System.Windows.Forms.TextBox
    Friend WithEvents TxtScoreYellow5 As System.Windows.Forms.TextBox
    Friend WithEvents TxtScoreGreen5 As System.Windows.Forms.TextBox
    Friend WithEvents TxtScoreRed5 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents LblScoreRed As System.Windows.Forms.Label
    Friend WithEvents LblScoreGreen As System.Windows.Forms.Label
    Friend WithEvents LblScoreBlue As System.Windows.Forms.Label
    Friend WithEvents LblScoreYellow As System.Windows.Forms.Label
    Friend WithEvents LblBlue As System.Windows.Forms.Label
    Friend WithEvents LblYellow As System.Windows.Forms.Label
    Friend WithEvents LblGreen As System.Windows.Forms.Label
    Friend WithEvents LblRed As System.Windows.Forms.Label
    Friend WithEvents PanelScore As System.Windows.Forms.Panel
    Friend WithEvents BtnClear As System.Windows.Forms.Button
    Friend WithEvents BtnTotal As System.Windows.Forms.Button
    Friend WithEvents BtnScore As System.Windows.Forms.Button
    Friend WithEvents TxtScoreRed1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtScoreGreen1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtScoreYellow1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtScoreBlue1 As System.Windows.Forms.TextBox
    Friend WithEvents PicIruka As System.Windows.Forms.PictureBox
    Friend WithEvents PicSakura As System.Windows.Forms.PictureBox
    Friend WithEvents PicCastle As System.Windows.Forms.PictureBox
    Friend WithEvents PicJingu As System.Windows.Forms.PictureBox
    Friend WithEvents PicDome As System.Windows.Forms.PictureBox
    Friend WithEvents PicKoala As System.Windows.Forms.PictureBox
    Friend WithEvents PicIruka2 As System.Windows.Forms.PictureBox
    Friend WithEvents ChkVariant1 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkVariant2 As System.Windows.Forms.CheckBox
End Class
