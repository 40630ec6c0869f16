Partial Public Class Classic_FrmMultiPoker
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.SmallCardPicBox0 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox1 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox2 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox3 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox4 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox9 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox8 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox7 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox6 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox5 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox14 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox13 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox12 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox11 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox10 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox19 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox18 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox17 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox16 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox15 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox24 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox23 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox22 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox21 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox20 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox29 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox28 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox27 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox26 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox25 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox34 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox33 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox32 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox31 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox30 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox69 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox68 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox67 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox66 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox65 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox64 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox63 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox62 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox61 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox60 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox59 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox58 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox57 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox56 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox55 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox54 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox53 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox52 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox51 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox50 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox49 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox48 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox47 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox46 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox45 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox44 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox43 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox42 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox41 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox40 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox39 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox38 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox37 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox36 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox35 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox104 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox103 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox102 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox101 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox100 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox99 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox98 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox97 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox96 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox95 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox94 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox93 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox92 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox91 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox90 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox89 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox88 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox87 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox86 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox85 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox84 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox83 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox82 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox81 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox80 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox79 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox78 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox77 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox76 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox75 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox74 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox73 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox72 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox71 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox70 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox139 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox138 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox137 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox136 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox135 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox134 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox133 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox132 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox131 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox130 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox129 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox128 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox127 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox126 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox125 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox124 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox123 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox122 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox121 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox120 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox119 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox118 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox117 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox116 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox115 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox114 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox113 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox112 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox111 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox110 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox109 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox108 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox107 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox106 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox105 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox174 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox173 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox172 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox171 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox170 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox169 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox168 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox167 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox166 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox165 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox164 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox163 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox162 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox161 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox160 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox159 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox158 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox157 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox156 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox155 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox154 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox153 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox152 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox151 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox150 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox149 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox148 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox147 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox146 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox145 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox144 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox143 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox142 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox141 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox140 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox209 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox208 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox207 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox206 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox205 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox204 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox203 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox202 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox201 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox200 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox199 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox198 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox197 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox196 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox195 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox194 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox193 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox192 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox191 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox190 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox189 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox188 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox187 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox186 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox185 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox184 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox183 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox182 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox181 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox180 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox179 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox178 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox177 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox176 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox175 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox244 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox243 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox242 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox241 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox240 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox239 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox238 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox237 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox236 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox235 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox234 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox233 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox232 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox231 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox230 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox229 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox228 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox227 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox226 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox225 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox224 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox223 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox222 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox221 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox220 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox219 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox218 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox217 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox216 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox215 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox214 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox213 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox212 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox211 = New System.Windows.Forms.PictureBox
        Me.SmallCardPicBox210 = New System.Windows.Forms.PictureBox
        Me.Smalllist = New System.Windows.Forms.ImageList(Me.components)
        Me.HoldPic0 = New System.Windows.Forms.PictureBox
        Me.HoldPic3 = New System.Windows.Forms.PictureBox
        Me.HoldPic4 = New System.Windows.Forms.PictureBox
        Me.HoldPic2 = New System.Windows.Forms.PictureBox
        Me.HoldPic1 = New System.Windows.Forms.PictureBox
        Me.BigDisplay = New System.Windows.Forms.PictureBox
        Me.MainCard0 = New System.Windows.Forms.PictureBox
        Me.MainCard1 = New System.Windows.Forms.PictureBox
        Me.MainCard2 = New System.Windows.Forms.PictureBox
        Me.MainCard3 = New System.Windows.Forms.PictureBox
        Me.MainCard4 = New System.Windows.Forms.PictureBox
        Me.BetOneEachButton = New System.Windows.Forms.Button
        Me.BetMaxButton = New System.Windows.Forms.Button
        Me.DealDrawButton = New System.Windows.Forms.Button
        Me.MoreGamesButton = New System.Windows.Forms.Button
        Me.SpeedButton = New System.Windows.Forms.Button
        Me.PlayersWinLabel = New System.Windows.Forms.Label
        Me.PlayersCashLabel = New System.Windows.Forms.Label
        Me.TotalBetLabel = New System.Windows.Forms.Label
        Me.MoneyBox = New System.Windows.Forms.PictureBox
        Me.HandDisplays0 = New System.Windows.Forms.PictureBox
        Me.HandDisplays1 = New System.Windows.Forms.PictureBox
        Me.HandDisplays2 = New System.Windows.Forms.PictureBox
        Me.HandDisplays3 = New System.Windows.Forms.PictureBox
        Me.HandDisplays4 = New System.Windows.Forms.PictureBox
        Me.HandDisplays5 = New System.Windows.Forms.PictureBox
        Me.HandDisplays6 = New System.Windows.Forms.PictureBox
        Me.HandDisplays7 = New System.Windows.Forms.PictureBox
        Me.HandDisplays8 = New System.Windows.Forms.PictureBox
        Me.DisplayCaption = New System.Windows.Forms.Label
        Me.BigList = New System.Windows.Forms.ImageList(Me.components)
        Me.HandDisplayNumbers5 = New System.Windows.Forms.Label
        Me.HighlightList = New System.Windows.Forms.ImageList(Me.components)
        Me.HandDisplayNumbers0 = New System.Windows.Forms.Label
        Me.HandDisplayNumbers1 = New System.Windows.Forms.Label
        Me.HandDisplayNumbers2 = New System.Windows.Forms.Label
        Me.HandDisplayNumbers3 = New System.Windows.Forms.Label
        Me.HandDisplayNumbers4 = New System.Windows.Forms.Label
        Me.HandDisplayNumbers6 = New System.Windows.Forms.Label
        Me.HandDisplayNumbers7 = New System.Windows.Forms.Label
        Me.HandDisplayNumbers8 = New System.Windows.Forms.Label
        Me.HandDisplayAmount0 = New System.Windows.Forms.Label
        Me.HandDisplayAmount1 = New System.Windows.Forms.Label
        Me.HandDisplayAmount2 = New System.Windows.Forms.Label
        Me.HandDisplayAmount3 = New System.Windows.Forms.Label
        Me.HandDisplayAmount4 = New System.Windows.Forms.Label
        Me.HandDisplayAmount5 = New System.Windows.Forms.Label
        Me.HandDisplayAmount6 = New System.Windows.Forms.Label
        Me.HandDisplayAmount7 = New System.Windows.Forms.Label
        Me.HandDisplayAmount8 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.SmallCardPicBox0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox174, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox173, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox172, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox170, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox164, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox163, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox161, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox160, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox159, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox156, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox155, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox154, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox153, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox144, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox209, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox208, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox207, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox206, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox205, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox204, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox203, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox202, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox201, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox200, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox199, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox198, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox197, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox196, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox195, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox193, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox191, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox188, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox187, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox186, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox185, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox184, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox182, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox181, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox179, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox177, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox176, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox244, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox243, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox242, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox241, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox240, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox239, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox238, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox237, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox236, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox235, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox234, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox233, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox232, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox230, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox229, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox228, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox226, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox225, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox224, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox223, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox222, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox221, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox220, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox219, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox218, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox217, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox216, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox214, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox213, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallCardPicBox210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HoldPic0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HoldPic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HoldPic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HoldPic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HoldPic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BigDisplay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainCard0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainCard1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainCard2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainCard3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainCard4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoneyBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HandDisplays0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HandDisplays1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HandDisplays2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HandDisplays3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HandDisplays4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HandDisplays5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HandDisplays6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HandDisplays7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HandDisplays8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SmallCardPicBox0
        '
        Me.SmallCardPicBox0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox0.Location = New System.Drawing.Point(23, 15)
        Me.SmallCardPicBox0.Name = "SmallCardPicBox0"
        Me.SmallCardPicBox0.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox0.TabIndex = 0
        Me.SmallCardPicBox0.TabStop = False
        '
        'SmallCardPicBox1
        '
        Me.SmallCardPicBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox1.Location = New System.Drawing.Point(42, 15)
        Me.SmallCardPicBox1.Name = "SmallCardPicBox1"
        Me.SmallCardPicBox1.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox1.TabIndex = 1
        Me.SmallCardPicBox1.TabStop = False
        '
        'SmallCardPicBox2
        '
        Me.SmallCardPicBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox2.Location = New System.Drawing.Point(61, 15)
        Me.SmallCardPicBox2.Name = "SmallCardPicBox2"
        Me.SmallCardPicBox2.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox2.TabIndex = 2
        Me.SmallCardPicBox2.TabStop = False
        '
        'SmallCardPicBox3
        '
        Me.SmallCardPicBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox3.Location = New System.Drawing.Point(80, 15)
        Me.SmallCardPicBox3.Name = "SmallCardPicBox3"
        Me.SmallCardPicBox3.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox3.TabIndex = 3
        Me.SmallCardPicBox3.TabStop = False
        '
        'SmallCardPicBox4
        '
        Me.SmallCardPicBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox4.Location = New System.Drawing.Point(99, 15)
        Me.SmallCardPicBox4.Name = "SmallCardPicBox4"
        Me.SmallCardPicBox4.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox4.TabIndex = 4
        Me.SmallCardPicBox4.TabStop = False
        '
        'SmallCardPicBox9
        '
        Me.SmallCardPicBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox9.Location = New System.Drawing.Point(209, 15)
        Me.SmallCardPicBox9.Name = "SmallCardPicBox9"
        Me.SmallCardPicBox9.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox9.TabIndex = 9
        Me.SmallCardPicBox9.TabStop = False
        '
        'SmallCardPicBox8
        '
        Me.SmallCardPicBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox8.Location = New System.Drawing.Point(190, 15)
        Me.SmallCardPicBox8.Name = "SmallCardPicBox8"
        Me.SmallCardPicBox8.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox8.TabIndex = 8
        Me.SmallCardPicBox8.TabStop = False
        '
        'SmallCardPicBox7
        '
        Me.SmallCardPicBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox7.Location = New System.Drawing.Point(171, 15)
        Me.SmallCardPicBox7.Name = "SmallCardPicBox7"
        Me.SmallCardPicBox7.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox7.TabIndex = 7
        Me.SmallCardPicBox7.TabStop = False
        '
        'SmallCardPicBox6
        '
        Me.SmallCardPicBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox6.Location = New System.Drawing.Point(152, 15)
        Me.SmallCardPicBox6.Name = "SmallCardPicBox6"
        Me.SmallCardPicBox6.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox6.TabIndex = 6
        Me.SmallCardPicBox6.TabStop = False
        '
        'SmallCardPicBox5
        '
        Me.SmallCardPicBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox5.Location = New System.Drawing.Point(133, 15)
        Me.SmallCardPicBox5.Name = "SmallCardPicBox5"
        Me.SmallCardPicBox5.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox5.TabIndex = 5
        Me.SmallCardPicBox5.TabStop = False
        '
        'SmallCardPicBox14
        '
        Me.SmallCardPicBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox14.Location = New System.Drawing.Point(317, 15)
        Me.SmallCardPicBox14.Name = "SmallCardPicBox14"
        Me.SmallCardPicBox14.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox14.TabIndex = 14
        Me.SmallCardPicBox14.TabStop = False
        '
        'SmallCardPicBox13
        '
        Me.SmallCardPicBox13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox13.Location = New System.Drawing.Point(298, 15)
        Me.SmallCardPicBox13.Name = "SmallCardPicBox13"
        Me.SmallCardPicBox13.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox13.TabIndex = 13
        Me.SmallCardPicBox13.TabStop = False
        '
        'SmallCardPicBox12
        '
        Me.SmallCardPicBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox12.Location = New System.Drawing.Point(279, 15)
        Me.SmallCardPicBox12.Name = "SmallCardPicBox12"
        Me.SmallCardPicBox12.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox12.TabIndex = 12
        Me.SmallCardPicBox12.TabStop = False
        '
        'SmallCardPicBox11
        '
        Me.SmallCardPicBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox11.Location = New System.Drawing.Point(260, 15)
        Me.SmallCardPicBox11.Name = "SmallCardPicBox11"
        Me.SmallCardPicBox11.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox11.TabIndex = 11
        Me.SmallCardPicBox11.TabStop = False
        '
        'SmallCardPicBox10
        '
        Me.SmallCardPicBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox10.Location = New System.Drawing.Point(241, 15)
        Me.SmallCardPicBox10.Name = "SmallCardPicBox10"
        Me.SmallCardPicBox10.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox10.TabIndex = 10
        Me.SmallCardPicBox10.TabStop = False
        '
        'SmallCardPicBox19
        '
        Me.SmallCardPicBox19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox19.Location = New System.Drawing.Point(428, 15)
        Me.SmallCardPicBox19.Name = "SmallCardPicBox19"
        Me.SmallCardPicBox19.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox19.TabIndex = 19
        Me.SmallCardPicBox19.TabStop = False
        '
        'SmallCardPicBox18
        '
        Me.SmallCardPicBox18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox18.Location = New System.Drawing.Point(409, 15)
        Me.SmallCardPicBox18.Name = "SmallCardPicBox18"
        Me.SmallCardPicBox18.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox18.TabIndex = 18
        Me.SmallCardPicBox18.TabStop = False
        '
        'SmallCardPicBox17
        '
        Me.SmallCardPicBox17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox17.Location = New System.Drawing.Point(390, 15)
        Me.SmallCardPicBox17.Name = "SmallCardPicBox17"
        Me.SmallCardPicBox17.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox17.TabIndex = 17
        Me.SmallCardPicBox17.TabStop = False
        '
        'SmallCardPicBox16
        '
        Me.SmallCardPicBox16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox16.Location = New System.Drawing.Point(371, 15)
        Me.SmallCardPicBox16.Name = "SmallCardPicBox16"
        Me.SmallCardPicBox16.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox16.TabIndex = 16
        Me.SmallCardPicBox16.TabStop = False
        '
        'SmallCardPicBox15
        '
        Me.SmallCardPicBox15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox15.Location = New System.Drawing.Point(352, 15)
        Me.SmallCardPicBox15.Name = "SmallCardPicBox15"
        Me.SmallCardPicBox15.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox15.TabIndex = 15
        Me.SmallCardPicBox15.TabStop = False
        '
        'SmallCardPicBox24
        '
        Me.SmallCardPicBox24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox24.Location = New System.Drawing.Point(537, 15)
        Me.SmallCardPicBox24.Name = "SmallCardPicBox24"
        Me.SmallCardPicBox24.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox24.TabIndex = 24
        Me.SmallCardPicBox24.TabStop = False
        '
        'SmallCardPicBox23
        '
        Me.SmallCardPicBox23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox23.Location = New System.Drawing.Point(518, 15)
        Me.SmallCardPicBox23.Name = "SmallCardPicBox23"
        Me.SmallCardPicBox23.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox23.TabIndex = 23
        Me.SmallCardPicBox23.TabStop = False
        '
        'SmallCardPicBox22
        '
        Me.SmallCardPicBox22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox22.Location = New System.Drawing.Point(499, 15)
        Me.SmallCardPicBox22.Name = "SmallCardPicBox22"
        Me.SmallCardPicBox22.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox22.TabIndex = 22
        Me.SmallCardPicBox22.TabStop = False
        '
        'SmallCardPicBox21
        '
        Me.SmallCardPicBox21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox21.Location = New System.Drawing.Point(480, 15)
        Me.SmallCardPicBox21.Name = "SmallCardPicBox21"
        Me.SmallCardPicBox21.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox21.TabIndex = 21
        Me.SmallCardPicBox21.TabStop = False
        '
        'SmallCardPicBox20
        '
        Me.SmallCardPicBox20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox20.Location = New System.Drawing.Point(461, 15)
        Me.SmallCardPicBox20.Name = "SmallCardPicBox20"
        Me.SmallCardPicBox20.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox20.TabIndex = 20
        Me.SmallCardPicBox20.TabStop = False
        '
        'SmallCardPicBox29
        '
        Me.SmallCardPicBox29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox29.Location = New System.Drawing.Point(648, 15)
        Me.SmallCardPicBox29.Name = "SmallCardPicBox29"
        Me.SmallCardPicBox29.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox29.TabIndex = 29
        Me.SmallCardPicBox29.TabStop = False
        '
        'SmallCardPicBox28
        '
        Me.SmallCardPicBox28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox28.Location = New System.Drawing.Point(629, 15)
        Me.SmallCardPicBox28.Name = "SmallCardPicBox28"
        Me.SmallCardPicBox28.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox28.TabIndex = 28
        Me.SmallCardPicBox28.TabStop = False
        '
        'SmallCardPicBox27
        '
        Me.SmallCardPicBox27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox27.Location = New System.Drawing.Point(610, 15)
        Me.SmallCardPicBox27.Name = "SmallCardPicBox27"
        Me.SmallCardPicBox27.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox27.TabIndex = 27
        Me.SmallCardPicBox27.TabStop = False
        '
        'SmallCardPicBox26
        '
        Me.SmallCardPicBox26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox26.Location = New System.Drawing.Point(591, 15)
        Me.SmallCardPicBox26.Name = "SmallCardPicBox26"
        Me.SmallCardPicBox26.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox26.TabIndex = 26
        Me.SmallCardPicBox26.TabStop = False
        '
        'SmallCardPicBox25
        '
        Me.SmallCardPicBox25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox25.Location = New System.Drawing.Point(572, 15)
        Me.SmallCardPicBox25.Name = "SmallCardPicBox25"
        Me.SmallCardPicBox25.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox25.TabIndex = 25
        Me.SmallCardPicBox25.TabStop = False
        '
        'SmallCardPicBox34
        '
        Me.SmallCardPicBox34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox34.Location = New System.Drawing.Point(758, 15)
        Me.SmallCardPicBox34.Name = "SmallCardPicBox34"
        Me.SmallCardPicBox34.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox34.TabIndex = 34
        Me.SmallCardPicBox34.TabStop = False
        '
        'SmallCardPicBox33
        '
        Me.SmallCardPicBox33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox33.Location = New System.Drawing.Point(739, 15)
        Me.SmallCardPicBox33.Name = "SmallCardPicBox33"
        Me.SmallCardPicBox33.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox33.TabIndex = 33
        Me.SmallCardPicBox33.TabStop = False
        '
        'SmallCardPicBox32
        '
        Me.SmallCardPicBox32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox32.Location = New System.Drawing.Point(720, 15)
        Me.SmallCardPicBox32.Name = "SmallCardPicBox32"
        Me.SmallCardPicBox32.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox32.TabIndex = 32
        Me.SmallCardPicBox32.TabStop = False
        '
        'SmallCardPicBox31
        '
        Me.SmallCardPicBox31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox31.Location = New System.Drawing.Point(701, 15)
        Me.SmallCardPicBox31.Name = "SmallCardPicBox31"
        Me.SmallCardPicBox31.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox31.TabIndex = 31
        Me.SmallCardPicBox31.TabStop = False
        '
        'SmallCardPicBox30
        '
        Me.SmallCardPicBox30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox30.Location = New System.Drawing.Point(682, 15)
        Me.SmallCardPicBox30.Name = "SmallCardPicBox30"
        Me.SmallCardPicBox30.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox30.TabIndex = 30
        Me.SmallCardPicBox30.TabStop = False
        '
        'SmallCardPicBox69
        '
        Me.SmallCardPicBox69.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox69.Location = New System.Drawing.Point(758, 61)
        Me.SmallCardPicBox69.Name = "SmallCardPicBox69"
        Me.SmallCardPicBox69.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox69.TabIndex = 69
        Me.SmallCardPicBox69.TabStop = False
        '
        'SmallCardPicBox68
        '
        Me.SmallCardPicBox68.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox68.Location = New System.Drawing.Point(739, 61)
        Me.SmallCardPicBox68.Name = "SmallCardPicBox68"
        Me.SmallCardPicBox68.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox68.TabIndex = 68
        Me.SmallCardPicBox68.TabStop = False
        '
        'SmallCardPicBox67
        '
        Me.SmallCardPicBox67.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox67.Location = New System.Drawing.Point(720, 61)
        Me.SmallCardPicBox67.Name = "SmallCardPicBox67"
        Me.SmallCardPicBox67.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox67.TabIndex = 67
        Me.SmallCardPicBox67.TabStop = False
        '
        'SmallCardPicBox66
        '
        Me.SmallCardPicBox66.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox66.Location = New System.Drawing.Point(701, 61)
        Me.SmallCardPicBox66.Name = "SmallCardPicBox66"
        Me.SmallCardPicBox66.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox66.TabIndex = 66
        Me.SmallCardPicBox66.TabStop = False
        '
        'SmallCardPicBox65
        '
        Me.SmallCardPicBox65.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox65.Location = New System.Drawing.Point(682, 61)
        Me.SmallCardPicBox65.Name = "SmallCardPicBox65"
        Me.SmallCardPicBox65.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox65.TabIndex = 65
        Me.SmallCardPicBox65.TabStop = False
        '
        'SmallCardPicBox64
        '
        Me.SmallCardPicBox64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox64.Location = New System.Drawing.Point(648, 61)
        Me.SmallCardPicBox64.Name = "SmallCardPicBox64"
        Me.SmallCardPicBox64.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox64.TabIndex = 64
        Me.SmallCardPicBox64.TabStop = False
        '
        'SmallCardPicBox63
        '
        Me.SmallCardPicBox63.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox63.Location = New System.Drawing.Point(629, 61)
        Me.SmallCardPicBox63.Name = "SmallCardPicBox63"
        Me.SmallCardPicBox63.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox63.TabIndex = 63
        Me.SmallCardPicBox63.TabStop = False
        '
        'SmallCardPicBox62
        '
        Me.SmallCardPicBox62.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox62.Location = New System.Drawing.Point(610, 61)
        Me.SmallCardPicBox62.Name = "SmallCardPicBox62"
        Me.SmallCardPicBox62.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox62.TabIndex = 62
        Me.SmallCardPicBox62.TabStop = False
        '
        'SmallCardPicBox61
        '
        Me.SmallCardPicBox61.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox61.Location = New System.Drawing.Point(591, 61)
        Me.SmallCardPicBox61.Name = "SmallCardPicBox61"
        Me.SmallCardPicBox61.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox61.TabIndex = 61
        Me.SmallCardPicBox61.TabStop = False
        '
        'SmallCardPicBox60
        '
        Me.SmallCardPicBox60.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox60.Location = New System.Drawing.Point(572, 61)
        Me.SmallCardPicBox60.Name = "SmallCardPicBox60"
        Me.SmallCardPicBox60.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox60.TabIndex = 60
        Me.SmallCardPicBox60.TabStop = False
        '
        'SmallCardPicBox59
        '
        Me.SmallCardPicBox59.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox59.Location = New System.Drawing.Point(537, 61)
        Me.SmallCardPicBox59.Name = "SmallCardPicBox59"
        Me.SmallCardPicBox59.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox59.TabIndex = 59
        Me.SmallCardPicBox59.TabStop = False
        '
        'SmallCardPicBox58
        '
        Me.SmallCardPicBox58.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox58.Location = New System.Drawing.Point(518, 61)
        Me.SmallCardPicBox58.Name = "SmallCardPicBox58"
        Me.SmallCardPicBox58.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox58.TabIndex = 58
        Me.SmallCardPicBox58.TabStop = False
        '
        'SmallCardPicBox57
        '
        Me.SmallCardPicBox57.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub

End Class
